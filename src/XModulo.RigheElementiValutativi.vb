' Provides typed access to rows of evaluation elements, their multiple sub-elements, standard
' paragraphs and linked compiled requirements, with all values kept in the underlying DataRow
' storage. Each property reads or writes one column through the column object held by the owning
' typed table, so a row holds no data of its own beyond that table reference. Columns that may
' hold DBNull wrap the failed cast in StrongTypingException and come with Is...Null / Set...Null
' pairs, so callers should test before reading. Named relations link the rows: a CommiRow over
' ElementiValutativiRow, over ElementiMultipliRow, over RisposteMultipleRow, and NormeRow over
' NormeParagrafiRow, over two kinds of requirement rows.
Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits DataSet

    Partial Public Class ElementiMultipliRow
        Inherits DataRow

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors, so breakpoints inside
        ''' them are skipped by default when stepping through calling code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emNoteUtente() As String
            Get
                ' Reading a DBNull cell makes the cast throw InvalidCastException; the Try turns
                ' that into a StrongTypingException that names the column and table and keeps the
                ' original as inner exception.
                Try
                    ' The column object is taken from the cached typed table rather than looked up
                    ' by name, so renaming the column in the schema does not break this line as
                    ' long as the table member keeps its name.
                    Return CType(Me(Me.tableElementiMultipli.emNoteUtenteColumn), String)
                Catch e As InvalidCastException
                    ' Callers who want to avoid this exception must check IsemNoteUtenteNull
                    ' first; for example after SetemNoteUtenteNull the check returns True and this
                    ' getter throws.
                    Throw New StrongTypingException("The value for column 'emNoteUtente' in table 'ElementiMultipli' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Writing through the DataRow indexer raises the table's column-change events and
                ' moves an Unchanged row to Modified, so even setting the same text again marks
                ' the row as changed.
                Me(Me.tableElementiMultipli.emNoteUtenteColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer column that may be DBNull, read with the same wrap-and-rethrow pattern as the
        ''' text columns above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emOrdine() As Integer
            Get
                Try
                    ' With Option Strict Off, CType on the boxed cell goes through the Visual
                    ' Basic runtime conversion, so an Integer stored in the cell comes back
                    ' unchanged and only DBNull or an unconvertible value reaches the Catch.
                    Return CType(Me(Me.tableElementiMultipli.emOrdineColumn), Integer)
                Catch e As InvalidCastException
                    ' A numeric column has no neutral fallback here: a missing order value is
                    ' never reported as 0; it throws, so sorting code must test IsemOrdineNull and
                    ' decide its own default.
                    Throw New StrongTypingException("The value for column 'emOrdine' in table 'ElementiMultipli' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' Setting a value clears a previous DBNull; for example SetemOrdineNull followed
                ' by emOrdine = 3 leaves IsemOrdineNull returning False and the getter returning
                ' 3.
                Me(Me.tableElementiMultipli.emOrdineColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same nullable text pattern as emNoteUtente; the Try exists only because the column
        ''' allows DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emRisultati() As String
            Get
                Try
                    Return CType(Me(Me.tableElementiMultipli.emRisultatiColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'emRisultati' in table 'ElementiMultipli' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiMultipli.emRisultatiColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Nullable text column; pair with IsemTitoloNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emTitolo() As String
            Get
                Try
                    Return CType(Me(Me.tableElementiMultipli.emTitoloColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'emTitolo' in table 'ElementiMultipli' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiMultipli.emTitoloColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' evId has no Try and no Is/Set...Null pair, so the code treats it as always filled; a
        ''' DBNull here surfaces as a plain InvalidCastException, not a StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evId() As Integer
            Get
                Return CType(Me(Me.tableElementiMultipli.evIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                ' The same column name also appears on ElementiValutativiRow; changing it here
                ' alters only this row's value and does not touch any ElementiValutativi row.
                Me(Me.tableElementiMultipli.evIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Navigates to the owning evaluation element through the relation named
        ''' ElementiValutativiElementiMultipli; the name must match the relation registered in the
        ''' DataSet or the lookup yields Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ElementiValutativiRowParent() As ElementiValutativiRow
            Get
                ' GetParentRow returns Nothing when no parent row matches, and the cast then also
                ' gives Nothing, so callers must check for Nothing before using the result.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ElementiValutativiElementiMultipli")), ElementiValutativiRow)
            End Get
            Set(ByVal Value As ElementiValutativiRow)
                ' SetParentRow copies the parent's key values into this row's linking columns, so
                ' assigning a different ElementiValutativiRow moves this row under that parent;
                ' the parent must belong to the same DataSet.
                Me.SetParentRow(Value, Me.Table.ParentRelations("ElementiValutativiElementiMultipli"))
            End Set
        End Property

        ''' <summary>
        ''' Tests a column that has a null check and setter in this class but no typed property
        ''' among these members.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableElementiMultipli.emDescrizioneColumn)
        End Function

        ''' <summary>
        ''' Storing System.Convert.DBNull is how a cell is made empty; after this the matching
        ''' Is...Null function returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemDescrizioneNull()
            Me(Me.tableElementiMultipli.emDescrizioneColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Pairs with the emNoteUtente getter: a True result here means that getter would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableElementiMultipli.emNoteUtenteColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemNoteUtenteNull()
            Me(Me.tableElementiMultipli.emNoteUtenteColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading emOrdine, since a null order value makes the getter throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemOrdineNull() As Boolean
            Return Me.IsNull(Me.tableElementiMultipli.emOrdineColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemOrdineNull()
            ' Clearing the order leaves the row in place; only reads of emOrdine fail until a new
            ' value is set.
            Me(Me.tableElementiMultipli.emOrdineColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemRisultatiNull() As Boolean
            Return Me.IsNull(Me.tableElementiMultipli.emRisultatiColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemRisultatiNull()
            Me(Me.tableElementiMultipli.emRisultatiColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemTitoloNull() As Boolean
            Return Me.IsNull(Me.tableElementiMultipli.emTitoloColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemTitoloNull()
            Me(Me.tableElementiMultipli.emTitoloColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the multiple-answer rows that hang below this sub-element through the
        ''' ElementiMultipliRisposteMultiple relation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetRisposteMultipleRows() As RisposteMultipleRow()
            ' The relation is looked up by name each call; if the DataSet has no relation with
            ' this name the method does not throw but falls to the empty result.
            If (Me.Table.ChildRelations("ElementiMultipliRisposteMultiple") Is Nothing) Then
                ' An array declared with upper bound -1 has length 0, so callers can loop over the
                ' result without a Nothing check in both branches.
                Return New RisposteMultipleRow(-1) {}
            Else
                ' GetChildRows returns DataRow(); the CType is an array conversion that succeeds
                ' only when the returned array's runtime element type fits RisposteMultipleRow,
                ' otherwise it throws InvalidCastException.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ElementiMultipliRisposteMultiple")), RisposteMultipleRow())
            End If
        End Function
    End Class

    ''' <summary>
    ''' Typed row for one evaluation element; it sits between a CommiRow parent and
    ''' ElementiMultipliRow children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ElementiValutativiRow
        Inherits DataRow

        ''' <summary>
        ''' Cached typed table that owns this row, so every accessor can reach its column objects
        ''' without a lookup by name.
        ''' </summary>
        Private tableElementiValutativi As ElementiValutativiDataTable

        ''' <summary>
        ''' Friend, and taking a DataRowBuilder: rows are created by the owning table when it makes
        ''' a new row, not constructed directly by outside code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to its table, which must happen before Me.Table
            ' is read on the next line.
            MyBase.New(rb)
            ' The cast assumes the row was built by an ElementiValutativiDataTable; any other
            ' table type makes it throw and no row is created.
            Me.tableElementiValutativi = CType(Me.Table, ElementiValutativiDataTable)
        End Sub

        ''' <summary>
        ''' comCodice has no null handling, so it is read as if always present; a DBNull gives a raw
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableElementiValutativi.comCodiceColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiValutativi.comCodiceColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The No/Si properties come in matched pairs (comment, destination, result); each side is
        ''' nullable on its own and has its own Is/Set...Null pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evCommentoNo() As String
            Get
                ' Same wrap-and-rethrow scheme as the nullable columns of ElementiMultipliRow.
                Try
                    Return CType(Me(Me.tableElementiValutativi.evCommentoNoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evCommentoNo' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiValutativi.evCommentoNoColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evCommentoSi() As String
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evCommentoSiColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evCommentoSi' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiValutativi.evCommentoSiColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evDescrizione() As String
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evDescrizioneColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evDescrizione' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiValutativi.evDescrizioneColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer column; a null destination throws on read rather than returning 0, so test
        ''' IsevDestinazioneNoNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evDestinazioneNo() As Integer
            Get
                Try
                    ' The runtime conversion also accepts a convertible non-Integer value; only
                    ' DBNull or an unconvertible value falls to the Catch.
                    Return CType(Me(Me.tableElementiValutativi.evDestinazioneNoColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evDestinazioneNo' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableElementiValutativi.evDestinazioneNoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Counterpart of evDestinazioneNo for the other branch, with identical null rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evDestinazioneSi() As Integer
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evDestinazioneSiColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evDestinazioneSi' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableElementiValutativi.evDestinazioneSiColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The identifier of this element, treated as never null: it has neither a Try nor an
        ''' Is...Null check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evId() As Integer
            Get
                ' Reading it on a deleted row throws DeletedRowInaccessibleException, as does
                ' every accessor in this class.
                Return CType(Me(Me.tableElementiValutativi.evIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableElementiValutativi.evIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Nullable free-text column; read only after IsevNoteUtenteNull returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evNoteUtente() As String
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evNoteUtenteColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evNoteUtente' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiValutativi.evNoteUtenteColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Ordering value for the element, nullable; the same care applies as for emOrdine on the
        ''' sub-element rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evOrdine() As Integer
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evOrdineColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evOrdine' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableElementiValutativi.evOrdineColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer result for the No side; like every nullable integer here, a missing value throws
        ''' instead of defaulting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evRisultatoNo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evRisultatoNoColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evRisultatoNo' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableElementiValutativi.evRisultatoNoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer result for the Si side, matching evRisultatoNo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evRisultatoSi() As Integer
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evRisultatoSiColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evRisultatoSi' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableElementiValutativi.evRisultatoSiColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Nullable text column with the usual StrongTypingException on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evTesto() As String
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evTestoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evTesto' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiValutativi.evTestoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text, not a number; nothing in this class limits which values it may hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evTipo() As String
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evTipoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evTipo' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiValutativi.evTipoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Nullable title text; check IsevTitoloNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property evTitolo() As String
            Get
                Try
                    Return CType(Me(Me.tableElementiValutativi.evTitoloColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'evTitolo' in table 'ElementiValutativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableElementiValutativi.evTitoloColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other parent accessors, this property is named after the parent type itself,
        ''' without a Parent suffix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CommiRow() As CommiRow
            Get
                ' Uses the relation named CommiElementiValutativi; a missing parent gives Nothing
                ' rather than an exception.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CommiElementiValutativi")), CommiRow)
            End Get
            Set(ByVal Value As CommiRow)
                ' Assigning a CommiRow rewrites this row's linking columns to that parent's key
                ' values, re-parenting the element.
                Me.SetParentRow(Value, Me.Table.ParentRelations("CommiElementiValutativi"))
            End Set
        End Property

        ''' <summary>
        ''' A True result means the evCommentoNo getter would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevCommentoNoNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evCommentoNoColumn)
        End Function

        ''' <summary>
        ''' Clears only the No-side comment; evCommentoSi is left unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevCommentoNoNull()
            Me(Me.tableElementiValutativi.evCommentoNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevCommentoSiNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evCommentoSiColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevCommentoSiNull()
            Me(Me.tableElementiValutativi.evCommentoSiColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evDescrizioneColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevDescrizioneNull()
            Me(Me.tableElementiValutativi.evDescrizioneColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevDestinazioneNoNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evDestinazioneNoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevDestinazioneNoNull()
            Me(Me.tableElementiValutativi.evDestinazioneNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevDestinazioneSiNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evDestinazioneSiColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevDestinazioneSiNull()
            Me(Me.tableElementiValutativi.evDestinazioneSiColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evNoteUtenteColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevNoteUtenteNull()
            Me(Me.tableElementiValutativi.evNoteUtenteColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before using evOrdine in sorting, since the getter throws on null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevOrdineNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evOrdineColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevOrdineNull()
            Me(Me.tableElementiValutativi.evOrdineColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each of the two result columns has its own null flag; one can be null while the other
        ''' holds a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevRisultatoNoNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evRisultatoNoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevRisultatoNoNull()
            Me(Me.tableElementiValutativi.evRisultatoNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevRisultatoSiNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evRisultatoSiColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevRisultatoSiNull()
            Me(Me.tableElementiValutativi.evRisultatoSiColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevTestoNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evTestoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevTestoNull()
            Me(Me.tableElementiValutativi.evTestoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevTipoNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evTipoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevTipoNull()
            Me(Me.tableElementiValutativi.evTipoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsevTitoloNull() As Boolean
            Return Me.IsNull(Me.tableElementiValutativi.evTitoloColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetevTitoloNull()
            Me(Me.tableElementiValutativi.evTitoloColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lists the sub-elements of this element through the ElementiValutativiElementiMultipli
        ''' relation, the same relation that ElementiMultipliRowParent follows in the other
        ''' direction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetElementiMultipliRows() As ElementiMultipliRow()
            ' A relation missing from the DataSet gives an empty array here instead of an
            ' exception.
            If (Me.Table.ChildRelations("ElementiValutativiElementiMultipli") Is Nothing) Then
                ' Zero-length array: upper bound -1 means no elements.
                Return New ElementiMultipliRow(-1) {}
            Else
                ' The cast from DataRow() succeeds only when the returned array's runtime element
                ' type fits ElementiMultipliRow.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ElementiValutativiElementiMultipli")), ElementiMultipliRow())
            End If
        End Function
    End Class

    ''' <summary>
    ''' Typed row for one paragraph of a standard, child of NormeRow and parent of the two
    ''' requirement-row kinds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class NormeParagrafiRow
        Inherits DataRow

        ''' <summary>
        ''' Cached typed owner table, set once in the constructor and used by every accessor.
        ''' </summary>
        Private tableNormeParagrafi As NormeParagrafiDataTable

        ''' <summary>
        ''' Created by the owning table through DataRowBuilder, not by outside code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException if the row's table is not a NormeParagrafiDataTable.
            Me.tableNormeParagrafi = CType(Me.Table, NormeParagrafiDataTable)
        End Sub

        ''' <summary>
        ''' norEn, norIso, norNumero, norRevisione and norUnicei have no null handling here, so each
        ''' is read as always filled; a DBNull throws a plain InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norEn() As String
            Get
                ' Direct cast with no Try, unlike npScopo below.
                Return CType(Me(Me.tableNormeParagrafi.norEnColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi.norEnColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Text column read without a null guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norIso() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi.norIsoColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi.norIsoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored as text, so values are compared and sorted as strings, not numbers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norNumero() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi.norNumeroColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi.norNumeroColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Text column read without a null guard; a DBNull throws a plain InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norRevisione() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi.norRevisioneColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi.norRevisioneColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Text column read without a null guard, like the other nor columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norUnicei() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi.norUniceiColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi.norUniceiColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' npScopo is the only column of this row with null handling and an Is/Set...Null pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property npScopo() As String
            Get
                Try
                    Return CType(Me(Me.tableNormeParagrafi.npScopoColumn), String)
                Catch e As InvalidCastException
                    ' Raised when the scope cell is DBNull; call IsnpScopoNull first to avoid it.
                    Throw New StrongTypingException("The value for column 'npScopo' in table 'NormeParagrafi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi.npScopoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Paragraph identifier as text, read without a null guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property npParagrafo() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi.npParagrafoColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi.npParagrafoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Leads to the owning standard through the relation named NormeNormeParagrafi.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NormeRowParent() As NormeRow
            Get
                ' Returns Nothing when no NormeRow matches this row's linking columns.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NormeNormeParagrafi")), NormeRow)
            End Get
            Set(ByVal Value As NormeRow)
                ' Re-parents the paragraph by copying the given NormeRow's key values into this
                ' row's linking columns.
                Me.SetParentRow(Value, Me.Table.ParentRelations("NormeNormeParagrafi"))
            End Set
        End Property

        ''' <summary>
        ''' A True result means the npScopo getter would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnpScopoNull() As Boolean
            Return Me.IsNull(Me.tableNormeParagrafi.npScopoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnpScopoNull()
            Me(Me.tableNormeParagrafi.npScopoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the evaluative-requirement rows linked to this paragraph.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetNormeParagrafi_RequisitiValutativiRows() As NormeParagrafi_RequisitiValutativiRow()
            ' An absent relation gives an empty array, not an exception.
            If (Me.Table.ChildRelations("NormeParagrafiNormeParagrafi_RequisitiValutativi") Is Nothing) Then
                Return New NormeParagrafi_RequisitiValutativiRow(-1) {}
            Else
                ' Typed array cast over GetChildRows; it throws InvalidCastException if the
                ' runtime element type does not fit.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NormeParagrafiNormeParagrafi_RequisitiValutativi")), NormeParagrafi_RequisitiValutativiRow())
            End If
        End Function

        ''' <summary>
        ''' Returns the compiled-requirement rows linked to this paragraph; same pattern as the
        ''' evaluative variant above but through a different relation name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetNormeParagrafi_RequisitiCompilativiRows() As NormeParagrafi_RequisitiCompilativiRow()
            ' Checked by name each call; a missing relation gives the empty result.
            If (Me.Table.ChildRelations("NormeParagrafiNormeParagrafi_RequisitiCompilativi") Is Nothing) Then
                Return New NormeParagrafi_RequisitiCompilativiRow(-1) {}
            Else
                ' Relation name and element type must stay in step: the cast targets
                ' NormeParagrafi_RequisitiCompilativiRow().
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NormeParagrafiNormeParagrafi_RequisitiCompilativi")), NormeParagrafi_RequisitiCompilativiRow())
            End If
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class NormeParagrafi_RequisitiCompilativiRow
        Inherits DataRow

        ''' <summary>
        ''' Built by the owning table through DataRowBuilder; the cast below ties the row to a
        ''' NormeParagrafi_RequisitiCompilativiDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Stores the typed owner table so the accessors below can reach its columns.
            Me.tableNormeParagrafi_RequisitiCompilativi = CType(Me.Table, NormeParagrafi_RequisitiCompilativiDataTable)
        End Sub

        ''' <summary>
        ''' Every column on this row is read without a Try and has no Is/Set...Null pair, so any
        ''' DBNull cell throws a plain InvalidCastException on read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ccNumero() As String
            Get
                ' Direct cast of the cell to String through the cached column object.
                Return CType(Me(Me.tableNormeParagrafi_RequisitiCompilativi.ccNumeroColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi_RequisitiCompilativi.ccNumeroColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The nor and np columns repeat the paragraph and standard fields on this row, so a value
        ''' changed here does not change the matching NormeParagrafiRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norEn() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiCompilativi.norEnColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi_RequisitiCompilativi.norEnColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norIso() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiCompilativi.norIsoColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi_RequisitiCompilativi.norIsoColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norNumero() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiCompilativi.norNumeroColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi_RequisitiCompilativi.norNumeroColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norRevisione() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiCompilativi.norRevisioneColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi_RequisitiCompilativi.norRevisioneColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property norUnicei() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiCompilativi.norUniceiColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi_RequisitiCompilativi.norUniceiColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property npParagrafo() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiCompilativi.npParagrafoColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi_RequisitiCompilativi.npParagrafoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Last of the text identifiers on this row, read and written like the others with no null
        ''' guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rcNumero() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiCompilativi.rcNumeroColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableNormeParagrafi_RequisitiCompilativi.rcNumeroColumn) = Value
            End Set
        End Property
    End Class

End Class
