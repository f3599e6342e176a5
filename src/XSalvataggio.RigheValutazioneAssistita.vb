Option Strict Off
Option Explicit On

Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArRiepilogoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed DataRow classes for tables of the XSalvataggio DataSet expose each column as a
        ''' property that reads and writes the row through the DataRow indexer. They use the column
        ''' objects held by the row's typed table rather than column names. Where shown, the table
        ''' reference is cast from Me.Table in a Friend constructor, so rows come from their table
        ''' and its DataRowBuilder, not from outside code. Optional columns pair a guarded getter
        ''' with two helpers: an Is…Null test and a Set…Null writer that stores DBNull. The guarded
        ''' getter turns a DBNull cast failure into StrongTypingException, so callers test before
        ''' they read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarrForzaturaNull() As Boolean
            Return Me.IsNull(Me.tableArRiepilogo.arrForzaturaColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull.Value in arrForzatura, so IsarrForzaturaNull, which asks DataRow.IsNull
        ''' about the same column object, returns True afterwards. The round trip depends on both
        ''' methods using tableArRiepilogo.arrForzaturaColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarrForzaturaNull()
            Me(Me.tableArRiepilogo.arrForzaturaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArValutazioneAssistitaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The table reference is taken from the row builder's table, so every accessor here
        ''' reaches its column through a column object. araStato, araRisultato, araNC, araNA and
        ''' araCO may hold DBNull. comCodice has no null guard.
        ''' </summary>
        Private tableArValutazioneAssistita As ArValutazioneAssistitaDataTable
        
        ''' <summary>
        ''' The owning DataTable calls this with the DataRowBuilder when it makes a new row. Because
        ''' it is Friend, code outside the assembly gets rows from the table's row methods rather
        ''' than from New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, and only after it runs does
            ' Me.Table return that table for the cast on the next line.
            MyBase.New(rb)
            ' Caching the typed table lets every accessor reach its DataColumn without a name
            ' lookup. If Me.Table were some other DataTable type, this CType would throw
            ' InvalidCastException and the row would not be built.
            Me.tableArValutazioneAssistita = CType(Me.Table,ArValutazioneAssistitaDataTable)
        End Sub
        
        ''' <summary>
        ''' comCodice has no Is/Set null pair. A caller that may meet DBNull here has to use a
        ''' DataRow.IsNull overload directly before reading, or be ready for the
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                ' No Try here. Reading a DBNull comCodice throws a plain InvalidCastException
                ' rather than StrongTypingException, so a caller that catches only the latter will
                ' not see it.
                Return CType(Me(Me.tableArValutazioneAssistita.comCodiceColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. It also sets the RowState of an accepted, unchanged row to
                ' Modified.
                Me(Me.tableArValutazioneAssistita.comCodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of araStato. Example: a stored 4 reads back as 4. A DBNull value never
        ''' reaches the caller as a default such as 0; the read fails instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property araStato() As Integer
            Get
                ' Only InvalidCastException is caught. On a row marked Deleted, the indexer raises
                ' DeletedRowInaccessibleException, and that passes through unwrapped. A stored
                ' number outside -2147483648 to 2147483647 makes the conversion raise
                ' OverflowException, which is also not wrapped.
                Try 
                    ' Under Option Strict Off this CType converts the stored Object at run time. A
                    ' DBNull value fails with InvalidCastException, which is rethrown below with
                    ' the column and table named.
                    Return CType(Me(Me.tableArValutazioneAssistita.araStatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is kept as InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'araStato' in table 'ArValutazioneAssistita' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer goes to the indexer as an Object, and the column converts it to its
                ' own DataType. This setter cannot store DBNull; only SetaraStatoNull does that.
                Me(Me.tableArValutazioneAssistita.araStatoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as araStato. An absent result and a result of 0 are different
        ''' states: a stored 0 reads back as 0, while DBNull throws. Use IsaraRisultatoNull to tell
        ''' them apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property araRisultato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArValutazioneAssistita.araRisultatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message is split over two literals only for line length. The resulting
                    ' text has the same form as the other columns' messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'araRisultato' in table 'ArValutazioneAssistita' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to this Integer property stores 0, not DBNull, because Nothing
                ' becomes the Integer default before the setter runs.
                Me(Me.tableArValutazioneAssistita.araRisultatoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' araNC, araNA and araCO share one shape: a String property with a guarded read and a
        ''' matching Is/Set null pair further down. DBNull is not turned into Nothing or an empty
        ''' string here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property araNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableArValutazioneAssistita.araNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'araNC' in table 'ArValutazioneAssistita' is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given. This class does no trimming or length check, so
                ' any limit comes from the column definition in the table.
                Me(Me.tableArValutazioneAssistita.araNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property araNA() As String
            Get
                Try 
                    Return CType(Me(Me.tableArValutazioneAssistita.araNAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'araNA' in table 'ArValutazioneAssistita' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a String here replaces any DBNull, so IsaraNANull returns False after
                ' this setter runs, even for an empty string.
                Me(Me.tableArValutazioneAssistita.araNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property araCO() As String
            Get
                Try 
                    Return CType(Me(Me.tableArValutazioneAssistita.araCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'araCO' in table 'ArValutazioneAssistita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArValutazioneAssistita.araCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaraStatoNull() As Boolean
            ' Check this before reading araStato. IsNull tests for DBNull only, so a stored 0
            ' counts as a value and returns False.
            Return Me.IsNull(Me.tableArValutazioneAssistita.araStatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaraStatoNull()
            ' DBNull, not 0, is the empty marker. Assigning 0 instead would leave IsaraStatoNull
            ' returning False.
            Me(Me.tableArValutazioneAssistita.araStatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads the row's current version. For a row marked Deleted, DataRow.IsNull raises
        ''' DeletedRowInaccessibleException instead of returning a Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaraRisultatoNull() As Boolean
            Return Me.IsNull(Me.tableArValutazioneAssistita.araRisultatoColumn)
        End Function
        
        ''' <summary>
        ''' The write succeeds only if the column allows DBNull. A column with AllowDBNull set to
        ''' False rejects it with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaraRisultatoNull()
            Me(Me.tableArValutazioneAssistita.araRisultatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A True result means reading araNC would throw. A False result means a String is stored,
        ''' which may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaraNCNull() As Boolean
            Return Me.IsNull(Me.tableArValutazioneAssistita.araNCColumn)
        End Function
        
        ''' <summary>
        ''' Only araNC is cleared. The other columns of the row keep their values, including the
        ''' other optional texts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaraNCNull()
            Me(Me.tableArValutazioneAssistita.araNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaraNANull() As Boolean
            Return Me.IsNull(Me.tableArValutazioneAssistita.araNAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaraNANull()
            Me(Me.tableArValutazioneAssistita.araNAColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same test-then-read rule as araNC and araNA. Each optional column has its own flag, so a
        ''' False here says nothing about the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaraCONull() As Boolean
            Return Me.IsNull(Me.tableArValutazioneAssistita.araCOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaraCONull()
            Me(Me.tableArValutazioneAssistita.araCOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArVAElementiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' In this table comCodice and evId are read without a null guard. Only vaeRisultato is
        ''' optional and has Is/Set null helpers.
        ''' </summary>
        Private tableArVAElementi As ArVAElementiDataTable
        
        ''' <summary>
        ''' Same construction path as ArValutazioneAssistitaRow. The builder attaches the row, then
        ''' Me.Table is cast to ArVAElementiDataTable and kept for the accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArVAElementi = CType(Me.Table,ArVAElementiDataTable)
        End Sub
        
        ''' <summary>
        ''' Several row types in this class have a property with this name, but each reads its own
        ''' table's comCodiceColumn. A value set here changes only this row of ArVAElementi.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableArVAElementi.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableArVAElementi.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evId() As Integer
            Get
                ' Unguarded read: a DBNull evId surfaces as InvalidCastException, unlike the
                ' guarded evId in ArVASequenzaRow.
                Return CType(Me(Me.tableArVAElementi.evIdColumn),Integer)
            End Get
            Set
                ' Because the property is Integer, there is no way through this setter to put
                ' DBNull into evId. Nothing arrives as 0.
                Me(Me.tableArVAElementi.evIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Integer read. Example: a stored 2 returns 2. After SetvaeRisultatoNull,
        ''' IsvaeRisultatoNull returns True and this getter throws StrongTypingException naming
        ''' 'vaeRisultato' in 'ArVAElementi'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vaeRisultato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArVAElementi.vaeRisultatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaeRisultato' in table 'ArVAElementi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArVAElementi.vaeRisultatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvaeRisultatoNull() As Boolean
            ' True only for DBNull. Test it before reading vaeRisultato, whose getter throws
            ' StrongTypingException on DBNull.
            Return Me.IsNull(Me.tableArVAElementi.vaeRisultatoColumn)
        End Function
        
        ''' <summary>
        ''' This is the only method here that empties vaeRisultato. comCodice and evId are left as
        ''' they were, so the row keeps its identifying values with no result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvaeRisultatoNull()
            Me(Me.tableArVAElementi.vaeRisultatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArVASequenzaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Here evId is optional and guarded, while vasNumero is read without a guard. This is the
        ''' reverse of ArVAElementiRow, where evId has no null guard.
        ''' </summary>
        Private tableArVASequenza As ArVASequenzaDataTable
        
        ''' <summary>
        ''' Caches the row's table as ArVASequenzaDataTable. The CType fails with
        ''' InvalidCastException if the builder belongs to a table of another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArVASequenza = CType(Me.Table,ArVASequenzaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableArVASequenza.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableArVASequenza.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evId() As Integer
            Get
                Try 
                    ' Test IsevIdNull first. A sequence entry may hold a number without an element
                    ' id, and reading it then throws StrongTypingException.
                    Return CType(Me(Me.tableArVASequenza.evIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'evId' in table 'ArVASequenza' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing any Integer here, 0 included, replaces DBNull, so IsevIdNull returns
                ' False afterwards.
                Me(Me.tableArVASequenza.evIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vasNumero() As Integer
            Get
                ' No null guard: a DBNull vasNumero throws InvalidCastException on read.
                Return CType(Me(Me.tableArVASequenza.vasNumeroColumn),Integer)
            End Get
            Set
                ' vasNumero has no Set…Null. Through this class it can only be changed to another
                ' number, never cleared.
                Me(Me.tableArVASequenza.vasNumeroColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests evId only. Example: for a row with vasNumero 3 and evId DBNull, IsevIdNull returns
        ''' True while vasNumero still reads 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsevIdNull() As Boolean
            Return Me.IsNull(Me.tableArVASequenza.evIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetevIdNull()
            ' Clears only the element id. vasNumero keeps its value.
            Me(Me.tableArVASequenza.evIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArVARisposteRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' comCodice, emId, evId and rmId are read without a null guard. varStato is the only
        ''' optional column and the only one with Is/Set null helpers.
        ''' </summary>
        Private tableArVARisposte As ArVARisposteDataTable
        
        ''' <summary>
        ''' Caches the row's table as ArVARisposteDataTable for the five accessors below. The cast
        ''' runs once per row, at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArVARisposte = CType(Me.Table,ArVARisposteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableArVARisposte.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableArVARisposte.comCodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' emId, evId and rmId are unguarded Integer reads. A DBNull in any of them escapes as
        ''' InvalidCastException, which a handler for StrongTypingException alone will not catch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emId() As Integer
            Get
                Return CType(Me(Me.tableArVARisposte.emIdColumn),Integer)
            End Get
            Set
                Me(Me.tableArVARisposte.emIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This evId reads ArVARisposte's own column, and that column is unguarded here, unlike
        ''' evId in ArVASequenzaRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evId() As Integer
            Get
                Return CType(Me(Me.tableArVARisposte.evIdColumn),Integer)
            End Get
            Set
                Me(Me.tableArVARisposte.evIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmId() As Integer
            Get
                Return CType(Me(Me.tableArVARisposte.rmIdColumn),Integer)
            End Get
            Set
                Me(Me.tableArVARisposte.rmIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property varStato() As Integer
            Get
                Try 
                    ' A DBNull varStato raises StrongTypingException, so test IsvarStatoNull
                    ' before reading.
                    Return CType(Me(Me.tableArVARisposte.varStatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'varStato' in table 'ArVARisposte' is DBNull.", e)
                End Try
            End Get
            Set
                ' The number is stored as given. The getter wraps only conversion failures, so
                ' this class enforces no set or range of states.
                Me(Me.tableArVARisposte.varStatoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DBNull test exists for varStato alone. The four unguarded columns of this row have
        ''' no matching helper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvarStatoNull() As Boolean
            Return Me.IsNull(Me.tableArVARisposte.varStatoColumn)
        End Function
        
        ''' <summary>
        ''' Clears varStato only. emId, evId, rmId and comCodice are not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvarStatoNull()
            Me(Me.tableArVARisposte.varStatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CopertineRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' copCodice is the only column here read without a null guard. Every other property is
        ''' optional and has a matching Is/Set null pair.
        ''' </summary>
        Private tableCopertine As CopertineDataTable
        
        ''' <summary>
        ''' Caches the row's table as CopertineDataTable. Every accessor below depends on this field
        ''' having been set here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCopertine = CType(Me.Table,CopertineDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copAzienda() As String
            Get
                Try 
                    ' A DBNull value throws rather than returning Nothing or an empty string.
                    ' Callers wanting a default must test IscopAziendaNull first.
                    Return CType(Me(Me.tableCopertine.copAziendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'copAzienda' in table 'Copertine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCopertine.copAziendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copCodice() As String
            Get
                ' Unguarded read: a DBNull copCodice throws InvalidCastException.
                Return CType(Me(Me.tableCopertine.copCodiceColumn),String)
            End Get
            Set
                Me(Me.tableCopertine.copCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copFile() As String
            Get
                Try 
                    ' Same rule as copAzienda: DBNull throws StrongTypingException, so test
                    ' IscopFileNull before reading.
                    Return CType(Me(Me.tableCopertine.copFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'copFile' in table 'Copertine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCopertine.copFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' copPercorso and copFile are separate String columns. Nothing here joins them into a path
        ''' or checks that anything exists on disk; the getter returns the stored text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copPercorso() As String
            Get
                Try 
                    Return CType(Me(Me.tableCopertine.copPercorsoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'copPercorso' in table 'Copertine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCopertine.copPercorsoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read like copAzienda. A DBNull title throws StrongTypingException naming
        ''' 'copTitolo' in 'Copertine'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCopertine.copTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'copTitolo' in table 'Copertine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCopertine.copTitoloColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' immZoneFile is plain text as far as this class goes. No file is opened or checked when
        ''' it is read or written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property immZoneFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableCopertine.immZoneFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'immZoneFile' in table 'Copertine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCopertine.immZoneFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' testoStMisRi and testoStPittIstr follow the same guarded String pattern. Each has its
        ''' own Is/Set null pair below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property testoStMisRi() As String
            Get
                Try 
                    Return CType(Me(Me.tableCopertine.testoStMisRiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'testoStMisRi' in table 'Copertine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCopertine.testoStMisRiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property testoStPittIstr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCopertine.testoStPittIstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'testoStPittIstr' in table 'Copertine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCopertine.testoStPittIstrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscopAziendaNull() As Boolean
            ' True only for DBNull. An empty string stored in copAzienda counts as a value.
            Return Me.IsNull(Me.tableCopertine.copAziendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcopAziendaNull()
            ' Storing DBNull, not an empty string, is what IscopAziendaNull detects.
            Me(Me.tableCopertine.copAziendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetcopFileNull, IscopFileNull returns True and copFile throws. Setting
        ''' copFile to "a" afterwards makes IscopFileNull return False, and copFile then returns
        ''' "a".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscopFileNull() As Boolean
            Return Me.IsNull(Me.tableCopertine.copFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcopFileNull()
            Me(Me.tableCopertine.copFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests copPercorso independently of copFile. A row can have a file name with no path, or
        ''' the reverse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscopPercorsoNull() As Boolean
            Return Me.IsNull(Me.tableCopertine.copPercorsoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcopPercorsoNull()
            Me(Me.tableCopertine.copPercorsoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscopTitoloNull() As Boolean
            Return Me.IsNull(Me.tableCopertine.copTitoloColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in copTitolo. Afterwards the copTitolo getter throws until a new String is
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcopTitoloNull()
            Me(Me.tableCopertine.copTitoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull in immZoneFile. Test it before reading immZoneFile.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimmZoneFileNull() As Boolean
            Return Me.IsNull(Me.tableCopertine.immZoneFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimmZoneFileNull()
            Me(Me.tableCopertine.immZoneFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstestoStMisRiNull() As Boolean
            Return Me.IsNull(Me.tableCopertine.testoStMisRiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettestoStMisRiNull()
            Me(Me.tableCopertine.testoStMisRiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstestoStPittIstrNull() As Boolean
            Return Me.IsNull(Me.tableCopertine.testoStPittIstrColumn)
        End Function
        
        ''' <summary>
        ''' Clears only testoStPittIstr. The sibling text testoStMisRi has its own setter and flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettestoStPittIstrNull()
            Me(Me.tableCopertine.testoStPittIstrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RevisioniRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the typed Revisioni table in tableRevisioni for the accessors below. The CType
        ''' fails with InvalidCastException if the row's table is of another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRevisioni = CType(Me.Table,RevisioniDataTable)
        End Sub
        
        ''' <summary>
        ''' revApprovato, revPreparato and revVerificato are independent String columns. Setting or
        ''' clearing one does not touch the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property revApprovato() As String
            Get
                Try 
                    Return CType(Me(Me.tableRevisioni.revApprovatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'revApprovato' in table 'Revisioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRevisioni.revApprovatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property revData() As String
            Get
                Try 
                    ' revData is read as a String. No date parsing or format check is done here,
                    ' so any text stored in the column comes back unchanged.
                    Return CType(Me(Me.tableRevisioni.revDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'revData' in table 'Revisioni' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter accepts any String. Turning a date into text, and parsing it back, is
                ' left to the caller.
                Me(Me.tableRevisioni.revDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property revId() As Integer
            Get
                ' Unguarded read: a DBNull revId throws InvalidCastException, not
                ' StrongTypingException.
                Return CType(Me(Me.tableRevisioni.revIdColumn),Integer)
            End Get
            Set
                ' revId has no Set…Null. Through this class it can only be given a number, and
                ' Nothing arrives as 0.
                Me(Me.tableRevisioni.revIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read. DBNull throws StrongTypingException naming 'revNote' in
        ''' 'Revisioni'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property revNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableRevisioni.revNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'revNote' in table 'Revisioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRevisioni.revNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property revNumero() As String
            Get
                Try 
                    ' revNumero is read as a String, separate from the Integer revOrdine. No
                    ' conversion between them happens here.
                    Return CType(Me(Me.tableRevisioni.revNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'revNumero' in table 'Revisioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRevisioni.revNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property revOrdine() As Integer
            Get
                Try 
                    ' A DBNull revOrdine raises StrongTypingException. Test IsrevOrdineNull before
                    ' using it in arithmetic or comparisons.
                    Return CType(Me(Me.tableRevisioni.revOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'revOrdine' in table 'Revisioni' is DBNull.", e)
                End Try
            End Get
            Set
                ' Example: setting revOrdine to 2 makes IsrevOrdineNull return False and revOrdine
                ' return 2. Rows compared by revOrdine need the null test on each row first.
                Me(Me.tableRevisioni.revOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property revPreparato() As String
            Get
                Try 
                    Return CType(Me(Me.tableRevisioni.revPreparatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'revPreparato' in table 'Revisioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRevisioni.revPreparatoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same guard as the other optional texts. Its DBNull test, IsrevVerificatoNull,
        ''' is the last method of the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property revVerificato() As String
            Get
                Try 
                    Return CType(Me(Me.tableRevisioni.revVerificatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'revVerificato' in table 'Revisioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRevisioni.revVerificatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrevApprovatoNull() As Boolean
            ' True only for DBNull. An empty string stored in revApprovato counts as a value.
            Return Me.IsNull(Me.tableRevisioni.revApprovatoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in revApprovato. The other sign-off columns keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrevApprovatoNull()
            Me(Me.tableRevisioni.revApprovatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when revData holds DBNull. It does not check whether the stored text is a
        ''' valid date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrevDataNull() As Boolean
            Return Me.IsNull(Me.tableRevisioni.revDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrevDataNull()
            Me(Me.tableRevisioni.revDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use before reading revNote. A False result means a String is stored, possibly empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrevNoteNull() As Boolean
            Return Me.IsNull(Me.tableRevisioni.revNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrevNoteNull()
            Me(Me.tableRevisioni.revNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests revNumero alone. A row may hold a revOrdine with no revNumero, or the reverse,
        ''' since each column has its own DBNull state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrevNumeroNull() As Boolean
            Return Me.IsNull(Me.tableRevisioni.revNumeroColumn)
        End Function
        
        ''' <summary>
        ''' Clears revNumero to DBNull. revOrdine is a separate column and is not changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrevNumeroNull()
            Me(Me.tableRevisioni.revNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrevOrdineNull() As Boolean
            Return Me.IsNull(Me.tableRevisioni.revOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrevOrdineNull()
            ' Clears the order value to DBNull. After this, IsrevOrdineNull returns True and
            ' reading revOrdine throws.
            Me(Me.tableRevisioni.revOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrevPreparatoNull() As Boolean
            Return Me.IsNull(Me.tableRevisioni.revPreparatoColumn)
        End Function
        
        ''' <summary>
        ''' Clears revPreparato. After this, IsrevPreparatoNull returns True and the revPreparato
        ''' getter throws until a new String is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrevPreparatoNull()
            Me(Me.tableRevisioni.revPreparatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrevVerificatoNull() As Boolean
            ' Test this before reading revVerificato, whose getter throws StrongTypingException on
            ' DBNull.
            Return Me.IsNull(Me.tableRevisioni.revVerificatoColumn)
        End Function
        
    End Class
    
End Class
