' Gives typed, per-column access to rows of the XSalvataggio DataSet tables FtAllegati,
' FtImmagini, ArVariabili, FtVariabili, ArImmagini, ArValutazione and ArRiepilogo. Each row class
' caches its owning typed table once, in its constructor, and every accessor indexes the
' underlying DataRow through that table's DataColumn objects. Typed getters cast the stored Object
' and turn a DBNull into a StrongTypingException. Callers are therefore expected to test the
' matching Is...Null function before reading a nullable column. Writes, including the Set...Null
' subs that store DBNull, all go through the DataRow indexer, so row-state tracking and column
' events behave as for any ordinary DataRow edit.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class XSalvataggio
    Inherits System.Data.DataSet
    
    Partial Public Class FtAllegatiRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Selects the column through the row's tableFtAllegati reference and asks the base DataRow
        ''' whether the current value is DBNull. True means the comCodice cell is empty in the
        ''' database sense, not an empty string: a stored "" returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomCodiceNull() As Boolean
            Return Me.IsNull(Me.tableFtAllegati.comCodiceColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, the same object as DBNull.Value, through the DataRow indexer, so
        ''' IscomCodiceNull returns True afterwards. Because it is an ordinary indexer write,
        ''' column-change events fire and the row's RowState changes just as for a value assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomCodiceNull()
            Me(Me.tableFtAllegati.comCodiceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same DBNull test as the other Is...Null functions, applied to ftaCollocazione. Each
        ''' column of the row has its own independent null flag.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftaCollocazioneNull() As Boolean
            Return Me.IsNull(Me.tableFtAllegati.ftaCollocazioneColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftaCollocazioneNull()
            Me(Me.tableFtAllegati.ftaCollocazioneColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether ftaContenuto currently holds DBNull. A column that was never assigned
        ''' after the row was created holds whatever default its DataColumn defines, which may be
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftaContenutoNull() As Boolean
            Return Me.IsNull(Me.tableFtAllegati.ftaContenutoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftaContenutoNull()
            Me(Me.tableFtAllegati.ftaContenutoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftaDenominazioneNull() As Boolean
            Return Me.IsNull(Me.tableFtAllegati.ftaDenominazioneColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftaDenominazioneNull()
            Me(Me.tableFtAllegati.ftaDenominazioneColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for ftaIdentificativo. Like every Is...Null function here, it reads the
        ''' current row version, so a value set but not yet accepted is what gets tested.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftaIdentificativoNull() As Boolean
            Return Me.IsNull(Me.tableFtAllegati.ftaIdentificativoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftaIdentificativoNull()
            Me(Me.tableFtAllegati.ftaIdentificativoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when ftaNumero holds DBNull. A stored zero is a real value and returns False, so
        ''' zero and "no number" stay distinguishable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftaNumeroNull() As Boolean
            Return Me.IsNull(Me.tableFtAllegati.ftaNumeroColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftaNumeroNull()
            Me(Me.tableFtAllegati.ftaNumeroColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair with SetftaOrdineNull: after that sub runs, this returns True until some other
        ''' value is written to ftaOrdine.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftaOrdineNull() As Boolean
            Return Me.IsNull(Me.tableFtAllegati.ftaOrdineColumn)
        End Function
        
        ''' <summary>
        ''' Clears ftaOrdine by storing DBNull. If the DataColumn disallows nulls, the DataRow
        ''' indexer rejects the write, so this sub is only usable on nullable columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftaOrdineNull()
            Me(Me.tableFtAllegati.ftaOrdineColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FtImmaginiRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning table as its typed class, cached once by the constructor so every accessor can
        ''' reach columns such as ftiFileColumn directly instead of looking them up by name.
        ''' </summary>
        Private tableFtImmagini As FtImmaginiDataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds these rows. The DataRowBuilder is supplied
        ''' when the owning DataTable creates a row, for example through NewRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor must run first: it binds the row to its table, and Me.Table is
            ' only meaningful after it returns.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder came from a table that is not an
            ' FtImmaginiDataTable, so a row of this class always has a usable tableFtImmagini.
            Me.tableFtImmagini = CType(Me.Table,FtImmaginiDataTable)
        End Sub
        
        ''' <summary>
        ''' Getter path: the DataRow indexer returns Object, and CType to String succeeds for a
        ''' stored string. For DBNull the conversion raises InvalidCastException, which the Catch
        ''' turns into a StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Try 
                    Return CType(Me(Me.tableFtImmagini.comCodiceColumn),String)
                Catch e As System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. Example:
                    ' after SetcomCodiceNull, reading comCodice ends here, so test IscomCodiceNull
                    ' first.
                    Throw New System.Data.StrongTypingException("The value for column 'comCodice' in table 'FtImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does no checking of its own. Column type, length and null rules are
                ' enforced by the DataRow when the value is stored, and
                ' ColumnChanging/ColumnChanged fire.
                Me(Me.tableFtImmagini.comCodiceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ftiDidascalia() As String
            Get
                Try 
                    Return CType(Me(Me.tableFtImmagini.ftiDidascaliaColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ftiDidascalia' in table 'FtImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFtImmagini.ftiDidascaliaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as comCodice, applied to ftiFile. A DBNull cell surfaces as
        ''' StrongTypingException, while an empty string is returned as is.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ftiFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableFtImmagini.ftiFileColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ftiFile' in table 'FtImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFtImmagini.ftiFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other properties of this row, the getter has no Try. If ftiId ever held
        ''' DBNull, the caller would see a bare InvalidCastException rather than a
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ftiId() As Integer
            Get
                ' CType converts the boxed value to Integer. Example: a stored 42 returns 42.
                Return CType(Me(Me.tableFtImmagini.ftiIdColumn),Integer)
            End Get
            Set
                Me(Me.tableFtImmagini.ftiIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with 3 stored, the getter returns 3. After SetftiOrdineNull, IsftiOrdineNull
        ''' returns True and this getter throws StrongTypingException instead of returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ftiOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFtImmagini.ftiOrdineColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ftiOrdine' in table 'FtImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer value is boxed into the indexer. Assigning a number clears any
                ' earlier DBNull, so IsftiOrdineNull becomes False.
                Me(Me.tableFtImmagini.ftiOrdineColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read as the other string columns. ftiPercorso and ftiFile are independent
        ''' columns, so either can be DBNull while the other holds text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ftiPercorso() As String
            Get
                Try 
                    Return CType(Me(Me.tableFtImmagini.ftiPercorsoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ftiPercorso' in table 'FtImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFtImmagini.ftiPercorsoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for the comCodice getter of this row. True means reading comCodice would throw
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomCodiceNull() As Boolean
            Return Me.IsNull(Me.tableFtImmagini.comCodiceColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull into comCodice through the indexer. From then on, the comCodice getter
        ''' throws until a string is assigned again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomCodiceNull()
            Me(Me.tableFtImmagini.comCodiceColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftiDidascaliaNull() As Boolean
            Return Me.IsNull(Me.tableFtImmagini.ftiDidascaliaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftiDidascaliaNull()
            Me(Me.tableFtImmagini.ftiDidascaliaColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftiFileNull() As Boolean
            Return Me.IsNull(Me.tableFtImmagini.ftiFileColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftiFileNull()
            Me(Me.tableFtImmagini.ftiFileColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use before reading ftiOrdine: True means the cell is DBNull and the typed getter would
        ''' throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftiOrdineNull() As Boolean
            Return Me.IsNull(Me.tableFtImmagini.ftiOrdineColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftiOrdineNull()
            Me(Me.tableFtImmagini.ftiOrdineColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ftiPercorso, same contract as the other Is...Null functions of this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftiPercorsoNull() As Boolean
            Return Me.IsNull(Me.tableFtImmagini.ftiPercorsoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftiPercorsoNull()
            Me(Me.tableFtImmagini.ftiPercorsoColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArVariabiliRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, set once in the constructor and used by every accessor to pick
        ''' arVarValoreColumn or arVarVariabileColumn.
        ''' </summary>
        Private tableArVariabili As ArVariabiliDataTable
        
        ''' <summary>
        ''' Same construction order as the other rows: the base DataRow is bound to its table before
        ''' the cast to ArVariabiliDataTable, and that cast fails for any other table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArVariabili = CType(Me.Table,ArVariabiliDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads arVarValore as String. A DBNull is reported as StrongTypingException, so call
        ''' IsarVarValoreNull first when the value may be absent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arVarValore() As String
            Get
                Try 
                    Return CType(Me(Me.tableArVariabili.arVarValoreColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'arVarValore' in table 'ArVariabili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArVariabili.arVarValoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Try here: a DBNull in arVarVariabile would reach the caller as a plain
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arVarVariabile() As String
            Get
                Return CType(Me(Me.tableArVariabili.arVarVariabileColumn),String)
            End Get
            Set
                Me(Me.tableArVariabili.arVarVariabileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only arVarValore has a null test and clear pair in this class. arVarVariabile is read
        ''' without one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarVarValoreNull() As Boolean
            Return Me.IsNull(Me.tableArVariabili.arVarValoreColumn)
        End Function
        
        ''' <summary>
        ''' Clears arVarValore to DBNull. arVarVariabile on the same row is left untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarVarValoreNull()
            Me(Me.tableArVariabili.arVarValoreColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FtVariabiliRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for FtVariabiliRow, assigned in the constructor and read by all
        ''' accessors below.
        ''' </summary>
        Private tableFtVariabili As FtVariabiliDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if this row belongs to a table other than
            ' FtVariabiliDataTable.
            Me.tableFtVariabili = CType(Me.Table,FtVariabiliDataTable)
        End Sub
        
        ''' <summary>
        ''' Guarded read of ftVarValore: DBNull becomes StrongTypingException with the
        ''' InvalidCastException as its inner exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ftVarValore() As String
            Get
                Try 
                    Return CType(Me(Me.tableFtVariabili.ftVarValoreColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ftVarValore' in table 'FtVariabili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFtVariabili.ftVarValoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded read: ftVarVariabile is cast directly, so a DBNull would surface as
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ftVarVariabile() As String
            Get
                Return CType(Me(Me.tableFtVariabili.ftVarVariabileColumn),String)
            End Get
            Set
                Me(Me.tableFtVariabili.ftVarVariabileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when ftVarValore holds DBNull. Test this before reading ftVarValore to avoid the
        ''' exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftVarValoreNull() As Boolean
            Return Me.IsNull(Me.tableFtVariabili.ftVarValoreColumn)
        End Function
        
        ''' <summary>
        ''' Sets ftVarValore to DBNull through the indexer, so the change is tracked in the row's
        ''' state like any write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftVarValoreNull()
            Me(Me.tableFtVariabili.ftVarValoreColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArImmaginiRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table for ArImmaginiRow, captured after the base constructor has attached
        ''' the row.
        ''' </summary>
        Private tableArImmagini As ArImmaginiDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to an ArImmaginiDataTable; a row built by any other table
            ' type fails here.
            Me.tableArImmagini = CType(Me.Table,ArImmaginiDataTable)
        End Sub
        
        ''' <summary>
        ''' Guarded string read. The message names the ArImmagini table, so an exception shows which
        ''' of the several comCodice columns was DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Try 
                    Return CType(Me(Me.tableArImmagini.comCodiceColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'comCodice' in table 'ArImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArImmagini.comCodiceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ariDidascalia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArImmagini.ariDidascaliaColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ariDidascalia' in table 'ArImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArImmagini.ariDidascaliaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for ariFile: a stored string is returned unchanged, and DBNull raises
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ariFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableArImmagini.ariFileColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ariFile' in table 'ArImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArImmagini.ariFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Try, unlike the other ArImmagini properties. A DBNull in ariId would escape as
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ariId() As Integer
            Get
                ' Converts the boxed value to Integer. Example: a stored 7 returns 7.
                Return CType(Me(Me.tableArImmagini.ariIdColumn),Integer)
            End Get
            Set
                Me(Me.tableArImmagini.ariIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: ariOrdine = 2 stores 2, and the getter returns 2. After SetariOrdineNull, the
        ''' getter throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ariOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArImmagini.ariOrdineColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ariOrdine' in table 'ArImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArImmagini.ariOrdineColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ariPercorso() As String
            Get
                Try 
                    Return CType(Me(Me.tableArImmagini.ariPercorsoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ariPercorso' in table 'ArImmagini' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArImmagini.ariPercorsoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for comCodice on the ArImmagini row. It is separate from the comCodice columns
        ''' of the other tables, even though they share a name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomCodiceNull() As Boolean
            Return Me.IsNull(Me.tableArImmagini.comCodiceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomCodiceNull()
            Me(Me.tableArImmagini.comCodiceColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsariDidascaliaNull() As Boolean
            Return Me.IsNull(Me.tableArImmagini.ariDidascaliaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetariDidascaliaNull()
            Me(Me.tableArImmagini.ariDidascaliaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ariFile. True means the ariFile getter would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsariFileNull() As Boolean
            Return Me.IsNull(Me.tableArImmagini.ariFileColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetariFileNull()
            Me(Me.tableArImmagini.ariFileColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsariOrdineNull() As Boolean
            Return Me.IsNull(Me.tableArImmagini.ariOrdineColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ariOrdine, after which IsariOrdineNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetariOrdineNull()
            Me(Me.tableArImmagini.ariOrdineColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsariPercorsoNull() As Boolean
            Return Me.IsNull(Me.tableArImmagini.ariPercorsoColumn)
        End Function
        
        ''' <summary>
        ''' Clears ariPercorso to DBNull; ariFile keeps its value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetariPercorsoNull()
            Me(Me.tableArImmagini.ariPercorsoColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArValutazioneRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, cached so accessors can use arvNCColumn, arvCOColumn and the other
        ''' columns directly.
        ''' </summary>
        Private tableArValutazione As ArValutazioneDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException unless the row's table is an ArValutazioneDataTable.
            Me.tableArValutazione = CType(Me.Table,ArValutazioneDataTable)
        End Sub
        
        ''' <summary>
        ''' Guarded string read of comCodice for ArValutazione, raising StrongTypingException on
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Try 
                    Return CType(Me(Me.tableArValutazione.comCodiceColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'comCodice' in table 'ArValutazione' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArValutazione.comCodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' arvNC, arvCO and arvNA are three separate string columns, each with its own guarded
        ''' getter and its own Is...Null / Set...Null pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arvNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableArValutazione.arvNCColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'arvNC' in table 'ArValutazione' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArValutazione.arvNCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arvCO() As String
            Get
                Try 
                    Return CType(Me(Me.tableArValutazione.arvCOColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'arvCO' in table 'ArValutazione' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArValutazione.arvCOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' arvId is read without a Try, so a DBNull reaches the caller as InvalidCastException
        ''' rather than StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arvId() As Integer
            Get
                Return CType(Me(Me.tableArValutazione.arvIdColumn),Integer)
            End Get
            Set
                Me(Me.tableArValutazione.arvIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read for arvNA. An empty string is a value, and only DBNull throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arvNA() As String
            Get
                Try 
                    Return CType(Me(Me.tableArValutazione.arvNAColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'arvNA' in table 'ArValutazione' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArValutazione.arvNAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. Example: a stored 5 returns 5, and DBNull raises StrongTypingException
        ''' rather than yielding 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arvOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArValutazione.arvOrdineColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'arvOrdine' in table 'ArValutazione' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArValutazione.arvOrdineColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when comCodice of this evaluation row is DBNull, meaning the comCodice getter would
        ''' throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomCodiceNull() As Boolean
            Return Me.IsNull(Me.tableArValutazione.comCodiceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomCodiceNull()
            Me(Me.tableArValutazione.comCodiceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for arvNC. Each of arvNC, arvCO and arvNA must be tested separately.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarvNCNull() As Boolean
            Return Me.IsNull(Me.tableArValutazione.arvNCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarvNCNull()
            Me(Me.tableArValutazione.arvNCColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarvCONull() As Boolean
            Return Me.IsNull(Me.tableArValutazione.arvCOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarvCONull()
            Me(Me.tableArValutazione.arvCOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarvNANull() As Boolean
            Return Me.IsNull(Me.tableArValutazione.arvNAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarvNANull()
            Me(Me.tableArValutazione.arvNAColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading arvOrdine: True means the Integer getter would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarvOrdineNull() As Boolean
            Return Me.IsNull(Me.tableArValutazione.arvOrdineColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into arvOrdine. Any rule on the column forbidding nulls is applied by the
        ''' DataRow at this point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarvOrdineNull()
            Me(Me.tableArValutazione.arvOrdineColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArRiepilogoRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table for ArRiepilogoRow. All five accessors below go through its column
        ''' objects.
        ''' </summary>
        Private tableArRiepilogo As ArRiepilogoDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Cast after the base constructor. It fails for any table that is not an
            ' ArRiepilogoDataTable.
            Me.tableArRiepilogo = CType(Me.Table,ArRiepilogoDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer read of arrRisultato. DBNull becomes StrongTypingException, so test
        ''' IsarrRisultatoNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arrRisultato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArRiepilogo.arrRisultatoColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'arrRisultato' in table 'ArRiepilogo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArRiepilogo.arrRisultatoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Integer read for arrStato. Example: a stored 1 returns 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arrStato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArRiepilogo.arrStatoColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'arrStato' in table 'ArRiepilogo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArRiepilogo.arrStatoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' comCodice is read without a Try in this table, unlike its namesakes in the other rows,
        ''' so a DBNull would raise a plain InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableArRiepilogo.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableArRiepilogo.comCodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Integer read of arrEsclusioneVA, raising StrongTypingException on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arrEsclusioneVA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArRiepilogo.arrEsclusioneVAColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'arrEsclusioneVA' in table 'ArRiepilogo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArRiepilogo.arrEsclusioneVAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' arrForzatura also raises StrongTypingException on DBNull. It has no Is...Null function
        ''' in this class, so a possibly empty value can only be tested with the base DataRow.IsNull
        ''' on the table's arrForzaturaColumn.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arrForzatura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArRiepilogo.arrForzaturaColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'arrForzatura' in table 'ArRiepilogo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArRiepilogo.arrForzaturaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for arrRisultato, returning True when the cell holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarrRisultatoNull() As Boolean
            Return Me.IsNull(Me.tableArRiepilogo.arrRisultatoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarrRisultatoNull()
            Me(Me.tableArRiepilogo.arrRisultatoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarrStatoNull() As Boolean
            Return Me.IsNull(Me.tableArRiepilogo.arrStatoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarrStatoNull()
            Me(Me.tableArRiepilogo.arrStatoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when arrEsclusioneVA is DBNull, meaning its getter would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarrEsclusioneVANull() As Boolean
            Return Me.IsNull(Me.tableArRiepilogo.arrEsclusioneVAColumn)
        End Function
        
        ''' <summary>
        ''' Clears arrEsclusioneVA to DBNull through the indexer, so RowState and column events
        ''' follow as for a normal write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarrEsclusioneVANull()
            Me(Me.tableArRiepilogo.arrEsclusioneVAColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
