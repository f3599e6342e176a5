' Defines typed in-memory tables that belong to the XSalvataggio DataSet: MisRischio with five
' columns, Operazioni with four, and part of the Modelli table's behaviour. Each full table
' creates its columns once in InitClass and keeps them in private fields. InitVars re-finds those
' fields by column name after cloning or deserialization. Typed Add methods take values in column
' order and leave the integer id to auto-increment; that id is also the primary key used by the
' FindBy lookups. Base row notifications are re-raised as typed events, and GetTypedTableSchema
' describes each table for XML serialization by registering the DataSet's schema once per schema
' set.
Option Strict Off
Option Explicit On

Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ModelliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Runs the base notification first, then raises the typed event only when a handler is
        ''' attached; the hidden ModelliRowChangingEvent field is Nothing while nobody subscribes.
        ''' The cast to ModelliRow assumes the row was created by this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ModelliRowChangingEvent) Is Nothing) Then
                RaiseEvent ModelliRowChanging(Me, New ModelliRowChangeEvent(CType(e.Row,ModelliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been marked deleted. The base call comes first, so typed listeners
        ''' see the same state as plain RowDeleted listeners.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ModelliRowDeletedEvent) Is Nothing) Then
                RaiseEvent ModelliRowDeleted(Me, New ModelliRowChangeEvent(CType(e.Row,ModelliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before deletion. An exception thrown by a typed handler here propagates out of the
        ''' delete call that started it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ModelliRowDeletingEvent) Is Nothing) Then
                RaiseEvent ModelliRowDeleting(Me, New ModelliRowChangeEvent(CType(e.Row,ModelliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove takes the row out of the collection at once rather than marking
        ''' it Deleted, so no pending deletion is left for later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveModelliRow(ByVal row As ModelliRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that stands for this table. It is a sequence of any XML
        ''' Schema elements (zero to unbounded) followed by one diffgram element (minimum and
        ''' default maximum 1). Two fixed attributes carry the DataSet namespace and the table type
        ''' name. As a side effect it makes sure the DataSet's full schema is in xs exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its namespace and its serializable
            ' schema.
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
            attribute2.FixedValue = "ModelliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for the same target namespace can a duplicate
            ' exist, so only then is the byte comparison needed. Otherwise the schema is added
            ' directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the DataSet schema once into s1. Each candidate is then written
                    ' into the reused s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so that bytes from the previous candidate do not remain
                        ' when a shorter schema is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of different length are skipped without reading. For example,
                        ' if s1 holds 1200 bytes and a candidate writes 1180, the candidate is
                        ' rejected immediately.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the end of s1 or at the
                            ' first byte pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the type is
                            ' returned without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns early from
                    ' inside the loop, falls through, or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no stored schema matched; the DataSet schema is registered so later
            ' calls find it.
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
    Public Class MisRischioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The five column fields are set by InitClass for a new table and re-bound by InitVars
        ''' after Clone or deserialization. The typed row and property accessors depend on them not
        ''' being Nothing.
        ''' </summary>
        Private columnmrTipologia As Global.System.Data.DataColumn
        
        Private columnmrLink As Global.System.Data.DataColumn
        
        Private columnmrId As Global.System.Data.DataColumn
        
        Private columnmrNoteUtente As Global.System.Data.DataColumn
        
        Private columnmrOrdine As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the columns, primary-key constraint and
        ''' auto-increment settings are applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MisRischio"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only settings that differ from the source table's DataSet, so the rest keep
        ''' following the DataSet. For example, a table with Locale it-IT in a DataSet using en-US
        ''' gets its own Locale. table must belong to a DataSet, because table.DataSet is read. No
        ''' columns are created here, so the column fields stay Nothing until InitVars runs.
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
        ''' The base constructor restores the columns from the serialized data. InitVars then points
        ''' the typed fields at those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the cached column object so callers can use it in expressions, sorting or value
        ''' lookups without searching by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mrTipologiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmrTipologia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mrLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmrLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmrId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mrNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmrNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mrOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmrOrdine
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the generic row to MisRischioRow. An index outside 0 to Count-1 throws from the
        ''' Rows collection rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MisRischioRow
            Get
                Return CType(Me.Rows(index),MisRischioRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted; the On
        ''' overrides below raise them.
        ''' </summary>
        Public Event MisRischioRowChanging As MisRischioRowChangeEventHandler
        
        Public Event MisRischioRowChanged As MisRischioRowChangeEventHandler
        
        Public Event MisRischioRowDeleting As MisRischioRowChangeEventHandler
        
        Public Event MisRischioRowDeleted As MisRischioRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that must already carry this table's schema, usually one made by
        ''' NewMisRischioRow. Adding a row that is already in a table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMisRischioRow(ByVal row As MisRischioRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from loose values and adds it. The array order must match the column order
        ''' set in InitClass: mrTipologia, mrLink, mrId, mrNoteUtente, mrOrdine.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMisRischioRow(ByVal mrTipologia As String, ByVal mrLink As String, ByVal mrNoteUtente As String, ByVal mrOrdine As Integer) As MisRischioRow
            Dim rowMisRischioRow As MisRischioRow = CType(Me.NewRow,MisRischioRow)
            ' The id slot is Nothing so the auto-increment column supplies it. With the default
            ' seed 0 and step 1, three successive calls on an empty table give ids 0, 1 and 2.
            Dim columnValuesArray() As Object = New Object() {mrTipologia, mrLink, Nothing, mrNoteUtente, mrOrdine}
            rowMisRischioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMisRischioRow)
            Return rowMisRischioRow
        End Function
        
        ''' <summary>
        ''' Works because the unique constraint on mrId is declared as primary key in InitClass.
        ''' Returns Nothing when no row has that id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBymrId(ByVal mrId As Integer) As MisRischioRow
            Return CType(Me.Rows.Find(New Object() {mrId}),MisRischioRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the rows in collection order as plain DataRow objects; callers cast them to
        ''' MisRischioRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the new table through CreateInstance, which makes the cast valid.
        ''' InitVars then binds the clone's fields to the clone's own columns rather than leaving
        ''' them pointing at this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MisRischioDataTable = CType(MyBase.Clone,MisRischioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning this subtype, not a plain DataTable, keeps clones and copies typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MisRischioDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name. A column that is missing or renamed leaves its field Nothing
        ''' without raising an error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnmrTipologia = MyBase.Columns("mrTipologia")
            Me.columnmrLink = MyBase.Columns("mrLink")
            Me.columnmrId = MyBase.Columns("mrId")
            Me.columnmrNoteUtente = MyBase.Columns("mrNoteUtente")
            Me.columnmrOrdine = MyBase.Columns("mrOrdine")
        End Sub
        
        ''' <summary>
        ''' Column order here fixes the positions used by ItemArray in AddMisRischioRow. Changing
        ''' the order, or adding a column, means updating that array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnmrTipologia = New Global.System.Data.DataColumn("mrTipologia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmrTipologia)
            Me.columnmrLink = New Global.System.Data.DataColumn("mrLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmrLink)
            Me.columnmrId = New Global.System.Data.DataColumn("mrId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmrId)
            Me.columnmrNoteUtente = New Global.System.Data.DataColumn("mrNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmrNoteUtente)
            Me.columnmrOrdine = New Global.System.Data.DataColumn("mrOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmrOrdine)
            ' The last argument marks the constraint as primary key, which is what Rows.Find in
            ' FindBymrId relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnmrId}, true))
            ' mrId is filled automatically, may not be null and must be unique, so callers never
            ' supply it.
            Me.columnmrId.AutoIncrement = true
            Me.columnmrId.AllowDBNull = false
            Me.columnmrId.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns. It joins the table only after
        ''' AddMisRischioRow(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMisRischioRow() As MisRischioRow
            Return CType(Me.NewRow,MisRischioRow)
        End Function
        
        ''' <summary>
        ''' The DataTable calls this override whenever it needs a new row. Every row in the table is
        ''' therefore a MisRischioRow, which lets the event overrides cast e.Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MisRischioRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use when it builds arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MisRischioRow)
        End Function
        
        ''' <summary>
        ''' The base notification runs first, then the typed event is raised only when someone has
        ''' subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MisRischioRowChangedEvent) Is Nothing) Then
                RaiseEvent MisRischioRowChanged(Me, New MisRischioRowChangeEvent(CType(e.Row,MisRischioRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. An exception from a typed handler cancels the
        ''' change by propagating.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MisRischioRowChangingEvent) Is Nothing) Then
                RaiseEvent MisRischioRowChanging(Me, New MisRischioRowChangeEvent(CType(e.Row,MisRischioRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted, wrapping the same row and action as the base
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MisRischioRowDeletedEvent) Is Nothing) Then
                RaiseEvent MisRischioRowDeleted(Me, New MisRischioRowChangeEvent(CType(e.Row,MisRischioRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a deletion takes effect, after the base handlers have run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MisRischioRowDeletingEvent) Is Nothing) Then
                RaiseEvent MisRischioRowDeleting(Me, New MisRischioRowChangeEvent(CType(e.Row,MisRischioRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so it leaves no pending deletion
        ''' behind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMisRischioRow(ByVal row As MisRischioRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema construction as for Modelli, differing only in the fixed tableTypeName. The
        ''' DataSet schema is added to xs only when no byte-identical schema with the same target
        ''' namespace is already there.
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
            attribute2.FixedValue = "MisRischioDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison is needed only when schemas for this target namespace are already
            ' present.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write keeps leftover bytes from a longer earlier
                        ' candidate out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only equal-length outputs are compared byte by byte; others are skipped
                        ' at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads paired bytes until s1 is exhausted or a pair differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The end of s1 counts as a match here, and the method returns without
                            ' adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit path, including the early return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No matching schema was found, so the DataSet schema is registered for this
            ' namespace.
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
    Partial Public Class OperazioniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Four column fields, set by InitClass for a new table and by InitVars after Clone or
        ''' deserialization.
        ''' </summary>
        Private columnopDescrizione As Global.System.Data.DataColumn
        
        Private columnopId As Global.System.Data.DataColumn
        
        Private columnopNoteUtente As Global.System.Data.DataColumn
        
        Private columnopOrdine As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table and builds its columns and key inside one BeginInit/EndInit
        ''' initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Operazioni"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only where they differ from the source
        ''' table's DataSet, and always copies Prefix and MinimumCapacity. The source table must
        ''' have a DataSet, and no columns are built here.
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
        ''' The base constructor restores the columns from serialization. InitVars then re-binds the
        ''' typed fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property opDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property opIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property opNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property opOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopOrdine
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers and always equal to Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. An index out of range throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OperazioniRow
            Get
                Return CType(Me.Rows(index),OperazioniRow)
            End Get
        End Property
        
        Public Event OperazioniRowChanging As OperazioniRowChangeEventHandler
        
        Public Event OperazioniRowChanged As OperazioniRowChangeEventHandler
        
        Public Event OperazioniRowDeleting As OperazioniRowChangeEventHandler
        
        Public Event OperazioniRowDeleted As OperazioniRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an existing OperazioniRow built with this table's schema, usually from
        ''' NewOperazioniRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOperazioniRow(ByVal row As OperazioniRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go in column order: opDescrizione, opId, opNoteUtente, opOrdine. The opId slot is
        ''' Nothing so auto-increment assigns it, giving 0, 1, 2 for the first three rows of an
        ''' empty table with the default seed and step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOperazioniRow(ByVal opDescrizione As String, ByVal opNoteUtente As String, ByVal opOrdine As Integer) As OperazioniRow
            Dim rowOperazioniRow As OperazioniRow = CType(Me.NewRow,OperazioniRow)
            Dim columnValuesArray() As Object = New Object() {opDescrizione, Nothing, opNoteUtente, opOrdine}
            rowOperazioniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOperazioniRow)
            Return rowOperazioniRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup through Rows.Find. Returns Nothing when no row has that opId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByopId(ByVal opId As Integer) As OperazioniRow
            Return CType(Me.Rows.Find(New Object() {opId}),OperazioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance. InitVars makes the copy's fields
        ''' refer to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OperazioniDataTable = CType(MyBase.Clone,OperazioniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OperazioniDataTable()
        End Function
        
        ''' <summary>
        ''' Name-based re-binding. A column absent under these names leaves the matching field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnopDescrizione = MyBase.Columns("opDescrizione")
            Me.columnopId = MyBase.Columns("opId")
            Me.columnopNoteUtente = MyBase.Columns("opNoteUtente")
            Me.columnopOrdine = MyBase.Columns("opOrdine")
        End Sub
        
        ''' <summary>
        ''' The ItemArray in AddOperazioniRow depends on this column order. opId becomes the
        ''' auto-increment, non-null, unique primary key used by FindByopId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnopDescrizione = New Global.System.Data.DataColumn("opDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopDescrizione)
            Me.columnopId = New Global.System.Data.DataColumn("opId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopId)
            Me.columnopNoteUtente = New Global.System.Data.DataColumn("opNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopNoteUtente)
            Me.columnopOrdine = New Global.System.Data.DataColumn("opOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopOrdine)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnopId}, true))
            Me.columnopId.AutoIncrement = true
            Me.columnopId.AllowDBNull = false
            Me.columnopId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOperazioniRow() As OperazioniRow
            Return CType(Me.NewRow,OperazioniRow)
        End Function
        
        ''' <summary>
        ''' Makes every row the table creates an OperazioniRow, so the typed casts in the event
        ''' overrides and the indexer hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OperazioniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OperazioniRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first. The typed event fires only when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OperazioniRowChangedEvent) Is Nothing) Then
                RaiseEvent OperazioniRowChanged(Me, New OperazioniRowChangeEvent(CType(e.Row,OperazioniRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change. A handler that throws aborts the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OperazioniRowChangingEvent) Is Nothing) Then
                RaiseEvent OperazioniRowChanging(Me, New OperazioniRowChangeEvent(CType(e.Row,OperazioniRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OperazioniRowDeletedEvent) Is Nothing) Then
                RaiseEvent OperazioniRowDeleted(Me, New OperazioniRowChangeEvent(CType(e.Row,OperazioniRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, after the base handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OperazioniRowDeletingEvent) Is Nothing) Then
                RaiseEvent OperazioniRowDeleting(Me, New OperazioniRowChangeEvent(CType(e.Row,OperazioniRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
