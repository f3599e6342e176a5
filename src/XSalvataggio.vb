' Holds keyed tables in one DataSet: Variabili maps a unique string varVariabile to a string
' varValore, FtRiepilogo keeps two integers per unique comCodice, and FtValutazione rows are
' looked up by the integer ftvId. Rows come from NewRow, which routes through NewRowFromBuilder to
' the typed row class, are filled in column order through ItemArray, and then join Rows, where the
' key constraint rejects duplicates. Variabili and FtRiepilogo re-raise the base row notifications
' as typed events. Column fields must be bound, by InitClass or by InitVars, before the typed
' accessors are read.
Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet

    Partial Public Class VariabiliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Looks up a row by varVariabile, which InitClass makes the primary key; Rows.Find returns
        ''' Nothing when no row has that name, so callers must check for Nothing before reading the
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function FindByvarVariabile(ByVal varVariabile As String) As VariabiliRow
            Return CType(Me.Rows.Find(New Object() {varVariabile}), VariabiliRow)
        End Function

        ''' <summary>
        ''' Yields the raw DataRow objects of Rows, including rows that are marked deleted but not
        ''' yet accepted, so callers iterating here may see rows whose fields can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a fresh instance from CreateInstance but leaves
        ''' the typed column fields unbound, so InitVars rebinds them by name to the clone's own
        ''' columns before the clone is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VariabiliDataTable = CType(MyBase.Clone, VariabiliDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base DataTable build copies such as Clone as this typed class, not a plain
        ''' DataTable, so the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VariabiliDataTable()
        End Function

        ''' <summary>
        ''' Binds the column fields by name to columns that already exist, as after cloning or
        ''' deserialization; a name missing from Columns leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub InitVars()
            Me.columnvarValore = MyBase.Columns("varValore")
            Me.columnvarVariabile = MyBase.Columns("varVariabile")
        End Sub

        ''' <summary>
        ''' Builds the schema for a brand-new table; it must run only once per instance, since
        ''' adding the same column names again would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub InitClass()
            Me.columnvarValore = New Global.System.Data.DataColumn("varValore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarValore)
            Me.columnvarVariabile = New Global.System.Data.DataColumn("varVariabile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarVariabile)
            ' The True argument makes varVariabile the primary key, which FindByvarVariabile
            ' needs; adding a second row with an existing name throws ConstraintException and the
            ' row is not added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnvarVariabile}, True))
            ' A row whose varVariabile is Nothing or DBNull is rejected on add, so every stored
            ' row has a usable lookup key; varValore may stay empty.
            Me.columnvarVariabile.AllowDBNull = False
            Me.columnvarVariabile.Unique = True
        End Sub

        ''' <summary>
        ''' The row is detached until it is added to Rows, so the key constraint is not checked
        ''' while its fields are being filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function NewVariabiliRow() As VariabiliRow
            Return CType(Me.NewRow, VariabiliRow)
        End Function

        ''' <summary>
        ''' NewRow ends up here, which is why NewVariabiliRow can cast the result to VariabiliRow
        ''' without failing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VariabiliRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VariabiliRow)
        End Function

        ''' <summary>
        ''' The base handlers run first, then the typed event is raised only when a handler is
        ''' attached, with the row cast to VariabiliRow and the same action passed through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VariabiliRowChangedEvent) Is Nothing) Then
                RaiseEvent VariabiliRowChanged(Me, New VariabiliRowChangeEvent(CType(e.Row, VariabiliRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the change is committed; an exception thrown by a handler stops the
        ''' change, as with the base RowChanging.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VariabiliRowChangingEvent) Is Nothing) Then
                RaiseEvent VariabiliRowChanging(Me, New VariabiliRowChangeEvent(CType(e.Row, VariabiliRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires after a row is marked deleted; the row is still in Rows until changes are
        ''' accepted, so handlers should not read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VariabiliRowDeletedEvent) Is Nothing) Then
                RaiseEvent VariabiliRowDeleted(Me, New VariabiliRowChangeEvent(CType(e.Row, VariabiliRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before deletion, so handlers can still read the row's values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VariabiliRowDeletingEvent) Is Nothing) Then
                RaiseEvent VariabiliRowDeleting(Me, New VariabiliRowChangeEvent(CType(e.Row, VariabiliRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it deleted, so no pending
        ''' deletion is left in change tracking for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub RemoveVariabiliRow(ByVal row As VariabiliRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Gives XML serialization a complex type for this table: any XML Schema content (zero or
        ''' more, lax) followed by one diffgram element, plus fixed namespace and tableTypeName
        ''' attributes. It also places the whole dataset schema in xs, at most once per matching
        ''' copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance supplies the namespace and the full schema; its data is
            ' never used.
            Dim ds As XSalvataggio = New XSalvataggio()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 requires the diffgram element, which carries the table rows, while the
            ' schema elements before it are optional.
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
            attribute2.FixedValue = "VariabiliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The type built above does not depend on xs, so every path below returns it; the only
            ' difference is whether dsSchema is added to xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds a schema for this target namespace, each such schema is
            ' serialized and compared with dsSchema to avoid adding a duplicate; if none matches,
            ' control falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first; otherwise a
                        ' shorter schema would be compared against leftover bytes from the
                        ' previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of unequal length are skipped without reading bytes. For
                        ' example, with 500 bytes each, the reads stop at the first differing
                        ' byte, say the 121st, leaving s1.Position at 121, so no match is
                        ' reported.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' early and xs keeps its existing copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or none of them compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    ''' <summary>
    ''' The schema provider attribute points XML serialization at GetTypedTableSchema, and
    ''' Serializable allows the protected serialization constructor to rebuild the table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Public Class FtRiepilogoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Set by InitClass or InitVars; the typed accessors and row classes read the column
        ''' through this field rather than by name.
        ''' </summary>
        Private columncomCodice As Global.System.Data.DataColumn

        Private columnftrRisultato As Global.System.Data.DataColumn

        Private columnftrStato As Global.System.Data.DataColumn

        ''' <summary>
        ''' Used for a standalone table; InitClass runs between BeginInit and EndInit so the columns
        ''' and key constraint are set up while the table is in initialization mode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New()
            Me.TableName = "FtRiepilogo"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table that must belong to a DataSet, since
        ''' table.DataSet is dereferenced; passing a table without one throws
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value, so inherited values stay inherited on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two distinct CultureInfo objects for the
            ' same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they are not inherited
            ' from the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores columns and rows from info, and InitVars then binds the
        ''' column fields to them by name; InitClass is not called, so no columns are added twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the field bound by InitClass or InitVars; it is Nothing if neither has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ftrRisultatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftrRisultato
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ftrStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftrStato
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, including rows marked deleted; Browsable(False) keeps it out of
        ''' property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows directly; an index outside 0 to Count minus 1 throws, and the cast assumes
        ''' every row was built by NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Default ReadOnly Property Item(ByVal index As Integer) As FtRiepilogoRow
            Get
                Return CType(Me.Rows(index), FtRiepilogoRow)
            End Get
        End Property

        ''' <summary>
        ''' These four events are raised by the OnRow overrides below, each after the matching base
        ''' event.
        ''' </summary>
        Public Event FtRiepilogoRowChanging As FtRiepilogoRowChangeEventHandler

        Public Event FtRiepilogoRowChanged As FtRiepilogoRowChangeEventHandler

        Public Event FtRiepilogoRowDeleting As FtRiepilogoRowChangeEventHandler

        Public Event FtRiepilogoRowDeleted As FtRiepilogoRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewFtRiepilogoRow on this table; a duplicate or empty comCodice
        ''' makes the add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Sub AddFtRiepilogoRow(ByVal row As FtRiepilogoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it attached. For example ("A1", 3,
        ''' 0) fills comCodice, ftrRisultato and ftrStato in that order; a second call with "A1"
        ''' throws ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Function AddFtRiepilogoRow(ByVal comCodice As String, ByVal ftrRisultato As Integer, ByVal ftrStato As Integer) As FtRiepilogoRow
            Dim rowFtRiepilogoRow As FtRiepilogoRow = CType(Me.NewRow, FtRiepilogoRow)
            ' The array order must match the column order created in InitClass, since ItemArray
            ' assigns values by position.
            Dim columnValuesArray() As Object = New Object() {comCodice, ftrRisultato, ftrStato}
            rowFtRiepilogoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFtRiepilogoRow)
            Return rowFtRiepilogoRow
        End Function

        ''' <summary>
        ''' comCodice is the primary key set in InitClass, so this returns at most one row, or
        ''' Nothing when the code is absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function FindBycomCodice(ByVal comCodice As String) As FtRiepilogoRow
            Return CType(Me.Rows.Find(New Object() {comCodice}), FtRiepilogoRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows as untyped DataRow objects; callers cast each item to FtRiepilogoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Rebinds the column fields after the base copy, for the same reason as in
        ''' VariabiliDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FtRiepilogoDataTable = CType(MyBase.Clone, FtRiepilogoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FtRiepilogoDataTable()
        End Function

        ''' <summary>
        ''' Lookup is by exact column name, so renaming a column in InitClass without updating this
        ''' method leaves the field Nothing after clone or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub InitVars()
            Me.columncomCodice = MyBase.Columns("comCodice")
            Me.columnftrRisultato = MyBase.Columns("ftrRisultato")
            Me.columnftrStato = MyBase.Columns("ftrStato")
        End Sub

        ''' <summary>
        ''' Columns are added in the order comCodice, ftrRisultato, ftrStato, which
        ''' AddFtRiepilogoRow relies on when it assigns values by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub InitClass()
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.columnftrRisultato = New Global.System.Data.DataColumn("ftrRisultato", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftrRisultato)
            Me.columnftrStato = New Global.System.Data.DataColumn("ftrStato", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftrStato)
            ' True makes comCodice the primary key, which FindBycomCodice needs; AllowDBNull False
            ' and Unique below keep every row's code present and distinct.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncomCodice}, True))
            Me.columncomCodice.AllowDBNull = False
            Me.columncomCodice.Unique = True
        End Sub

        ''' <summary>
        ''' The detached row defaults its integers to DBNull until they are set, and no constraint
        ''' is checked until the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function NewFtRiepilogoRow() As FtRiepilogoRow
            Return CType(Me.NewRow, FtRiepilogoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FtRiepilogoRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FtRiepilogoRow)
        End Function

        ''' <summary>
        ''' As in Variabili, the typed event follows the base handlers and is skipped when nobody
        ''' has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FtRiepilogoRowChangedEvent) Is Nothing) Then
                RaiseEvent FtRiepilogoRowChanged(Me, New FtRiepilogoRowChangeEvent(CType(e.Row, FtRiepilogoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FtRiepilogoRowChangingEvent) Is Nothing) Then
                RaiseEvent FtRiepilogoRowChanging(Me, New FtRiepilogoRowChangeEvent(CType(e.Row, FtRiepilogoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FtRiepilogoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FtRiepilogoRowDeleted(Me, New FtRiepilogoRowChangeEvent(CType(e.Row, FtRiepilogoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FtRiepilogoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FtRiepilogoRowDeleting(Me, New FtRiepilogoRowChangeEvent(CType(e.Row, FtRiepilogoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted, so no deletion is left pending
        ''' in change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub RemoveFtRiepilogoRow(ByVal row As FtRiepilogoRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Same schema construction and duplicate check as in VariabiliDataTable; only the fixed
        ''' tableTypeName value differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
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
            attribute2.FixedValue = "FtRiepilogoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Several tables share the same dataset schema, so the comparison keeps repeated calls
            ' from adding it to xs more than once.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Adding happens only when no existing schema for the namespace compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class FtValutazioneDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Creates a standalone table named FtValutazione, building its columns inside BeginInit
        ''' and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New()
            Me.TableName = "FtValutazione"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only the settings that differ from the source table's dataset; the source must
        ''' belong to a DataSet or this throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
        ''' Restores the table from serialized data and binds the column fields by name through
        ''' InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each accessor returns a field bound by InitClass or InitVars and is Nothing before
        ''' either runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ftvCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftvCO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ftvECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftvEC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ftvIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftvId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ftvMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftvMA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ftvOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftvOrdine
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at the given position, cast to FtValutazioneRow; an out-of-range index
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Default ReadOnly Property Item(ByVal index As Integer) As FtValutazioneRow
            Get
                Return CType(Me.Rows(index), FtValutazioneRow)
            End Get
        End Property

        ''' <summary>
        ''' These events carry the row as FtValutazioneRow together with the change action.
        ''' </summary>
        Public Event FtValutazioneRowChanging As FtValutazioneRowChangeEventHandler

        Public Event FtValutazioneRowChanged As FtValutazioneRowChangeEventHandler

        Public Event FtValutazioneRowDeleting As FtValutazioneRowChangeEventHandler

        Public Event FtValutazioneRowDeleted As FtValutazioneRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewRow on this table; adding a row that already belongs to a table
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Sub AddFtValutazioneRow(ByVal row As FtValutazioneRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes no ftvId argument, so the caller cannot choose the id and must read it from the
        ''' returned row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Function AddFtValutazioneRow(ByVal comCodice As String, ByVal ftvCO As String, ByVal ftvEC As String, ByVal ftvMA As String, ByVal ftvOrdine As Integer) As FtValutazioneRow
            Dim rowFtValutazioneRow As FtValutazioneRow = CType(Me.NewRow, FtValutazioneRow)
            ' Values are assigned by position, so the array must follow the column order; the
            ' fourth slot is Nothing, and a Nothing item leaves that column at its default value.
            Dim columnValuesArray() As Object = New Object() {comCodice, ftvCO, ftvEC, Nothing, ftvMA, ftvOrdine}
            rowFtValutazioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFtValutazioneRow)
            Return rowFtValutazioneRow
        End Function

        ''' <summary>
        ''' Searches by the table's primary key; returns Nothing when no row has this ftvId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function FindByftvId(ByVal ftvId As Integer) As FtValutazioneRow
            Return CType(Me.Rows.Find(New Object() {ftvId}), FtValutazioneRow)
        End Function

        ''' <summary>
        ''' Returns untyped DataRow items that callers cast to FtValutazioneRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Rebinds the six column fields on the clone so its typed accessors refer to its own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FtValutazioneDataTable = CType(MyBase.Clone, FtValutazioneDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base copy operations create this typed table, which keeps the cast in Clone from
        ''' failing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FtValutazioneDataTable()
        End Function

        ''' <summary>
        ''' Rebinds all six column fields by name; a name not present in Columns leaves that field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub InitVars()
            Me.columncomCodice = MyBase.Columns("comCodice")
            Me.columnftvCO = MyBase.Columns("ftvCO")
            Me.columnftvEC = MyBase.Columns("ftvEC")
            Me.columnftvId = MyBase.Columns("ftvId")
            Me.columnftvMA = MyBase.Columns("ftvMA")
            Me.columnftvOrdine = MyBase.Columns("ftvOrdine")
        End Sub

    End Class

End Class
