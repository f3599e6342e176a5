' Holds a typed DataSet whose tables store image entries and name/value variable pairs. Each table
' builds its columns and key constraint in InitClass when constructed, and rebinds its cached
' column fields by name in InitVars after cloning or deserialization. Typed add, find and remove
' helpers sit on the plain DataRowCollection, and the NewRow casts work because NewRowFromBuilder
' makes every row of the typed row class. The OnRow* overrides run the base DataTable events first
' and then raise a typed event with the same row and action. For XML serialization,
' GetTypedTableSchema describes a table as an inline schema followed by a diffgram, and adds the
' dataset schema to the caller's XmlSchemaSet unless a copy with the same written bytes is already
' there.
Partial Public Class XSalvataggio
Inherits Global.System.Data.DataSet
    
    Partial Public Class FtImmaginiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call and returns the attached row. NewRow goes
        ''' through NewRowFromBuilder, so the cast to FtImmaginiRow succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFtImmaginiRow(ByVal comCodice As String, ByVal ftiDidascalia As String, ByVal ftiFile As String, ByVal ftiOrdine As Integer, ByVal ftiPercorso As String) As FtImmaginiRow
            Dim rowFtImmaginiRow As FtImmaginiRow = CType(Me.NewRow,FtImmaginiRow)
            ' Array positions follow the column order set in InitClass: comCodice, ftiDidascalia,
            ' ftiFile, ftiId, ftiOrdine, ftiPercorso. The Nothing in the fourth slot is for ftiId,
            ' so that column keeps the value AutoIncrement gives it. For example, {"C1", "cap",
            ' "a.jpg", Nothing, 2, "img"} gets the next id.
            Dim columnValuesArray() As Object = New Object() {comCodice, ftiDidascalia, ftiFile, Nothing, ftiOrdine, ftiPercorso}
            rowFtImmaginiRow.ItemArray = columnValuesArray
            ' Attaching the row raises the changing and changed events with Action Add, and these
            ' reach the typed events through the OnRow* overrides. The ftiId key constraint is
            ' checked here.
            Me.Rows.Add(rowFtImmaginiRow)
            Return rowFtImmaginiRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key, and InitClass made ftiId the key by creating
        ''' Constraint1 with isPrimaryKey true. If no row has that id, Find gives Nothing and the
        ''' cast passes Nothing through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByftiId(ByVal ftiId As Integer) As FtImmaginiRow
            Return CType(Me.Rows.Find(New Object() {ftiId}),FtImmaginiRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the rows as untyped DataRow objects. Each one can be cast to FtImmaginiRow
        ''' because NewRowFromBuilder creates every row of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the rows, and builds the new table through
        ''' CreateInstance. InitVars then rebinds the cached column fields by name, so the typed
        ''' accessors point at the columns the clone actually holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FtImmaginiDataTable = CType(MyBase.Clone,FtImmaginiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base Clone and copy operations an instance of this typed class through the
        ''' parameterless constructor, rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FtImmaginiDataTable
        End Function
        
        ''' <summary>
        ''' Looks up each column by name instead of creating it. It is used where the columns
        ''' already exist, after Clone and in the deserialization constructor. A name that is not in
        ''' the collection leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncomCodice = MyBase.Columns("comCodice")
            Me.columnftiDidascalia = MyBase.Columns("ftiDidascalia")
            Me.columnftiFile = MyBase.Columns("ftiFile")
            Me.columnftiId = MyBase.Columns("ftiId")
            Me.columnftiOrdine = MyBase.Columns("ftiOrdine")
            Me.columnftiPercorso = MyBase.Columns("ftiPercorso")
        End Sub
        
        ''' <summary>
        ''' Column order here fixes the ItemArray positions that AddFtImmaginiRow relies on. Adding
        ''' a column, or reordering these, means changing that array as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.columnftiDidascalia = New Global.System.Data.DataColumn("ftiDidascalia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftiDidascalia)
            Me.columnftiFile = New Global.System.Data.DataColumn("ftiFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftiFile)
            Me.columnftiId = New Global.System.Data.DataColumn("ftiId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftiId)
            Me.columnftiOrdine = New Global.System.Data.DataColumn("ftiOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftiOrdine)
            Me.columnftiPercorso = New Global.System.Data.DataColumn("ftiPercorso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftiPercorso)
            ' The final argument true makes Constraint1 the table's primary key, which is what
            ' Rows.Find in FindByftiId needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnftiId}, true))
            ' With the default seed and step, rows added without an explicit id get 0, 1, 2 and so
            ' on.
            Me.columnftiId.AutoIncrement = true
            Me.columnftiId.AllowDBNull = false
            Me.columnftiId.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row of the typed class. Rows.Find and the enumerator do not see it
        ''' until the caller adds it to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFtImmaginiRow() As FtImmaginiRow
            Return CType(Me.NewRow,FtImmaginiRow)
        End Function
        
        ''' <summary>
        ''' The DataTable calls this for every row it creates, including rows from NewRow and from
        ''' loading data. This is why all the casts to FtImmaginiRow in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FtImmaginiRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class this table holds, matching the rows
        ''' NewRowFromBuilder builds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FtImmaginiRow)
        End Function
        
        ''' <summary>
        ''' The base call goes first, so plain RowChanged handlers run before the typed
        ''' FtImmaginiRowChanged handlers. Both receive the same row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FtImmaginiRowChanged(Me, New FtImmaginiRowChangeEvent(CType(e.Row,FtImmaginiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied. An exception thrown from a typed handler stops the
        ''' change, the same as one thrown from a plain RowChanging handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FtImmaginiRowChanging(Me, New FtImmaginiRowChangeEvent(CType(e.Row,FtImmaginiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted, whether by row.Delete or by RemoveFtImmaginiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FtImmaginiRowDeleted(Me, New FtImmaginiRowChangeEvent(CType(e.Row,FtImmaginiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a deletion, with the row still readable in the event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FtImmaginiRowDeleting(Me, New FtImmaginiRowChangeEvent(CType(e.Row,FtImmaginiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely, unlike row.Delete, which only
        ''' marks it Deleted. Afterwards no deleted record is left for GetChanges or an update pass
        ''' to see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFtImmaginiRow(ByVal row As FtImmaginiRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSerializer calls this through the XmlSchemaProviderAttribute on the table class to
        ''' get the table's XML type. It returns a complex type and may add the dataset schema to xs
        ''' as a side effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dataset instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As XSalvataggio = New XSalvataggio
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard allows zero or more elements from the XSD namespace, where the
            ' inline schema is written.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard needs exactly one diffgram element after the schema, holding the
            ' row data. Lax processing means both parts are validated only where a matching
            ' declaration is known.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed attributes let a reader match the XML to this dataset namespace and to
            ' this particular table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FtImmaginiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Deduplication: when xs already has schemas for the dataset's target namespace, each
            ' one is written out and compared with the dataset schema. Several tables of the same
            ' dataset can therefore call this without adding the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. s2 is reused for each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears what the previous candidate wrote, so comparing
                        ' lengths and bytes looks only at the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The cheap length test comes first. For example, 1200 bytes against 1180
                        ' bytes is rejected without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step. The loop stops at the end of s1 or at
                            ' the first pair of bytes that differ, and the position test after it
                            ' decides whether this candidate counts as already present.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add, but the Finally block still closes
                                ' both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try block, including the early Return and any
                    ' exception thrown by a Write call.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no stored schema matched, or when the namespace was absent from xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ArVariabiliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. They are set by InitClass on construction, and by InitVars
        ''' after Clone or deserialization.
        ''' </summary>
        Private columnarVarValore As Global.System.Data.DataColumn
        
        Private columnarVarVariabile As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table before building its columns. The BeginInit/EndInit pair brackets the
        ''' column and constraint setup done by InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArVariabili"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, but not columns or rows, from an existing table. The table
        ''' must belong to a DataSet, because table.DataSet is dereferenced. CaseSensitive, Locale
        ''' and Namespace are copied only when they differ from that dataset's values, so otherwise
        ''' the new table inherits them from the dataset it joins. For example, table Locale it-IT
        ''' against dataset Locale en-US gives a copy.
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
        ''' The base constructor restores the columns from the serialized data and InitClass does
        ''' not run, so InitVars has to bind the cached fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column for code that builds expressions, sorts or bindings by column
        ''' object rather than by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arVarValoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarVarValore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arVarVariabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarVarVariabile
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of property grids. The value always equals Rows.Count,
        ''' so rows removed with Rows.Remove are no longer counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Index is zero-based over Rows. With three rows, Item(2) is the last one, and Item(3)
        ''' throws from the DataRowCollection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArVariabiliRow
            Get
                Return CType(Me.Rows(index),ArVariabiliRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the OnRow* overrides after the base events, with
        ''' ArVariabiliRowChangeEvent carrying the row and action.
        ''' </summary>
        Public Event ArVariabiliRowChanging As ArVariabiliRowChangeEventHandler
        
        Public Event ArVariabiliRowChanged As ArVariabiliRowChangeEventHandler
        
        Public Event ArVariabiliRowDeleting As ArVariabiliRowChangeEventHandler
        
        Public Event ArVariabiliRowDeleted As ArVariabiliRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewArVariabiliRow on this table. A row that already belongs to
        ''' a table is rejected by Rows.Add, as is a duplicate or null arVarVariabile.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArVariabiliRow(ByVal row As ArVariabiliRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The arguments come value first and name second, matching the column order in InitClass.
        ''' AddArVariabiliRow("10", "Sconto") stores "Sconto" as the key. Calling it again with
        ''' "Sconto" fails on the unique key and leaves the first row unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArVariabiliRow(ByVal arVarValore As String, ByVal arVarVariabile As String) As ArVariabiliRow
            Dim rowArVariabiliRow As ArVariabiliRow = CType(Me.NewRow,ArVariabiliRow)
            Dim columnValuesArray() As Object = New Object() {arVarValore, arVarVariabile}
            rowArVariabiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArVariabiliRow)
            Return rowArVariabiliRow
        End Function
        
        ''' <summary>
        ''' Finds a row by its arVarVariabile key. Once "Sconto" has been added,
        ''' FindByarVarVariabile("Sconto") returns that row, and a name that is not present returns
        ''' Nothing. Whether letter case matters follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByarVarVariabile(ByVal arVarVariabile As String) As ArVariabiliRow
            Return CType(Me.Rows.Find(New Object() {arVarVariabile}),ArVariabiliRow)
        End Function
        
        ''' <summary>
        ''' Yields the rows as DataRow objects, in the same order as Rows and Item(index).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars runs on the clone so that arVarValoreColumn and arVarVariabileColumn refer to
        ''' the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArVariabiliDataTable = CType(MyBase.Clone,ArVariabiliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone create an ArVariabiliDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArVariabiliDataTable
        End Function
        
        ''' <summary>
        ''' Binds the fields by column name. If a loaded schema lacks a column, the matching
        ''' accessor returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnarVarValore = MyBase.Columns("arVarValore")
            Me.columnarVarVariabile = MyBase.Columns("arVarVariabile")
        End Sub
        
        ''' <summary>
        ''' Column order here, value then name, is the order AddArVariabiliRow uses. arVarValore is
        ''' left nullable, while the name column is the non-null primary key through Constraint1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnarVarValore = New Global.System.Data.DataColumn("arVarValore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarVarValore)
            Me.columnarVarVariabile = New Global.System.Data.DataColumn("arVarVariabile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarVarVariabile)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnarVarVariabile}, true))
            Me.columnarVarVariabile.AllowDBNull = false
            Me.columnarVarVariabile.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. The caller sets arVarVariabile before adding it, because a
        ''' null key is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArVariabiliRow() As ArVariabiliRow
            Return CType(Me.NewRow,ArVariabiliRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates comes from here, which is why the casts in Item,
        ''' NewArVariabiliRow and the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArVariabiliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArVariabiliRow)
        End Function
        
        ''' <summary>
        ''' Plain RowChanged subscribers are notified before ArVariabiliRowChanged subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ArVariabiliRowChanged(Me, New ArVariabiliRowChangeEvent(CType(e.Row,ArVariabiliRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' A handler of ArVariabiliRowChanging can stop an add or edit by throwing, for example to
        ''' refuse a particular variable name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ArVariabiliRowChanging(Me, New ArVariabiliRowChangeEvent(CType(e.Row,ArVariabiliRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires after removal, by row.Delete or by RemoveArVariabiliRow, with the row passed in
        ''' the event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ArVariabiliRowDeleted(Me, New ArVariabiliRowChangeEvent(CType(e.Row,ArVariabiliRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before removal, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ArVariabiliRowDeleting(Me, New ArVariabiliRowChangeEvent(CType(e.Row,ArVariabiliRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row outright, so it leaves no Deleted state behind for change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArVariabiliRow(ByVal row As ArVariabiliRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the image table's schema provider, except that tableTypeName is
        ''' fixed to ArVariabiliDataTable. Both calls share the dataset schema check, so it is added
        ''' to xs at most once when the byte comparison matches.
        ''' </summary>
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
            attribute2.FixedValue = "ArVariabiliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Candidates are compared only among the schemas that xs holds for the dataset's own
            ' target namespace.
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
                        ' Schemas of different written length are skipped without a byte-by-byte
                        ' read.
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
                    ' Both memory streams are closed whichever path leaves the Try block.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The dataset schema is added here only when no stored copy was judged equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FtVariabiliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached columns for the variable name and its value, exposed through ftVarVariabileColumn
        ''' and ftVarValoreColumn.
        ''' </summary>
        Private columnftVarValore As Global.System.Data.DataColumn
        
        Private columnftVarVariabile As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name to FtVariabili and builds the columns inside the BeginInit/EndInit
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FtVariabili"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes over the table-level settings of an existing table whose DataSet is set. Settings
        ''' equal to the dataset's are left to be inherited. Columns and rows are not copied.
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
        ''' Deserialization path: the columns come from the stream, and InitVars binds the cached
        ''' fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ftVarValoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftVarValore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ftVarVariabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftVarVariabile
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designers. The value is read live from Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' A zero-based typed indexer. An index outside 0 to Count - 1 throws from Rows(index).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FtVariabiliRow
            Get
                Return CType(Me.Rows(index),FtVariabiliRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised after the base events with the
        ''' same row and action.
        ''' </summary>
        Public Event FtVariabiliRowChanging As FtVariabiliRowChangeEventHandler
        
        Public Event FtVariabiliRowChanged As FtVariabiliRowChangeEventHandler
        
        Public Event FtVariabiliRowDeleting As FtVariabiliRowChangeEventHandler
        
        Public Event FtVariabiliRowDeleted As FtVariabiliRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row made by NewRow on this table. Rows.Add rejects a row that already belongs
        ''' to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFtVariabiliRow(ByVal row As FtVariabiliRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go into ItemArray as value first and name second, so AddFtVariabiliRow("5",
        ''' "Colonne") fills ftVarValore with "5" and ftVarVariabile with "Colonne".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFtVariabiliRow(ByVal ftVarValore As String, ByVal ftVarVariabile As String) As FtVariabiliRow
            Dim rowFtVariabiliRow As FtVariabiliRow = CType(Me.NewRow,FtVariabiliRow)
            Dim columnValuesArray() As Object = New Object() {ftVarValore, ftVarVariabile}
            rowFtVariabiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFtVariabiliRow)
            Return rowFtVariabiliRow
        End Function
        
        ''' <summary>
        ''' Rows.Find matches against the table's primary key and returns Nothing when no row
        ''' matches. If no key is set, it throws MissingPrimaryKeyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByftVarVariabile(ByVal ftVarVariabile As String) As FtVariabiliRow
            Return CType(Me.Rows.Find(New Object() {ftVarVariabile}),FtVariabiliRow)
        End Function
        
        ''' <summary>
        ''' Returns the untyped row enumerator of Rows, whose items can be cast to FtVariabiliRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base copy of the schema, InitVars points the typed column accessors at the
        ''' clone's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FtVariabiliDataTable = CType(MyBase.Clone,FtVariabiliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes the base Clone produce an FtVariabiliDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FtVariabiliDataTable
        End Function
        
        ''' <summary>
        ''' Binds the fields by column name. A missing name leaves its accessor returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnftVarValore = MyBase.Columns("ftVarValore")
            Me.columnftVarVariabile = MyBase.Columns("ftVarVariabile")
        End Sub
        
    End Class
    
End Class
