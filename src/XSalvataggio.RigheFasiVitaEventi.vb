' Typed row accessors and row-change event arguments for the XSalvataggio DataSet. PittogrammiRow
' and FasiVitaRow wrap a DataRow. Each of their properties reads or writes one cell through the
' owning table's column object, and a DBNull read becomes an exception rather than Nothing.
' Matching IsXNull and SetXNull methods let callers test a nullable cell before reading it, or
' clear it. The RowChangeEvent classes each pair one typed row with the DataRowAction done to it.
' Both values are set once in the constructor and then only read.
Option Strict Off
Option Explicit On

Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PittogrammiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the ptDescrizione cell. It indexes the row by the Pittogrammi table's
        ''' DataColumn object rather than by the column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptDescrizione() As String
            Get
                Try 
                    ' The indexer returns Object. CType to String fails on DBNull with
                    ' InvalidCastException, and the Catch rethrows it as StrongTypingException
                    ' with the cast error as inner exception, so call IsptDescrizioneNull first.
                    Return CType(Me(Me.tablePittogrammi.ptDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptDescrizione' in table 'Pittogrammi' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment goes through the DataRow indexer, so the column's type,
                ' constraints and the table's ColumnChanging and ColumnChanged events apply to the
                ' new value.
                Me(Me.tablePittogrammi.ptDescrizioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern for the ptlink cell: a stored string comes back as it is, while DBNull
        ''' raises StrongTypingException naming the column and table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptlink() As String
            Get
                Try 
                    Return CType(Me(Me.tablePittogrammi.ptlinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptlink' in table 'Pittogrammi' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored unchanged. Nothing here trims or checks it beyond what the
                ' column itself enforces.
                Me(Me.tablePittogrammi.ptlinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for the ptCodice cell. A DBNull read throws instead of yielding an empty code,
        ''' so a caller that wants a default must test IsptCodiceNull itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptCodice() As String
            Get
                Try 
                    Return CType(Me(Me.tablePittogrammi.ptCodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptCodice' in table 'Pittogrammi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePittogrammi.ptCodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor for ptId. Unlike the other getters in this class, no Try wraps the
        ''' cast, so a DBNull here surfaces as the raw InvalidCastException instead of
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptId() As Integer
            Get
                ' The boxed value in the cell is unboxed. For example, a stored 42 is returned as
                ' 42.
                Return CType(Me(Me.tablePittogrammi.ptIdColumn),Integer)
            End Get
            Set
                Me(Me.tablePittogrammi.ptIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text ptNoteUtente cell, with the same DBNull-to-StrongTypingException rule as the
        ''' other string accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePittogrammi.ptNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptNoteUtente' in table 'Pittogrammi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePittogrammi.ptNoteUtenteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer cell that may hold DBNull. Reading it while unset throws, so test IsptOrdineNull
        ''' before using the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptOrdine() As Integer
            Get
                Try 
                    ' For a stored 3, the CType returns 3. For DBNull the cast throws, and the
                    ' Catch below rewraps the error with the column and table names.
                    Return CType(Me(Me.tablePittogrammi.ptOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptOrdine' in table 'Pittogrammi' is DBNull.", e)
                End Try
            End Get
            Set
                ' A value stored here makes IsptOrdineNull return False until SetptOrdineNull
                ' clears the cell again.
                Me(Me.tablePittogrammi.ptOrdineColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the ptDescrizione cell holds DBNull. This is the check to make before
        ''' calling the getter, which throws in that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablePittogrammi.ptDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptDescrizioneNull()
            Me(Me.tablePittogrammi.ptDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ptlink for DBNull without reading the value, so it never throws for an empty
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptlinkNull() As Boolean
            Return Me.IsNull(Me.tablePittogrammi.ptlinkColumn)
        End Function
        
        ''' <summary>
        ''' Clears ptlink by storing DBNull. An empty string would instead be stored as a real
        ''' value, and IsptlinkNull would then return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptlinkNull()
            Me(Me.tablePittogrammi.ptlinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ptCodice for DBNull. Use it to branch before reading ptCodice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptCodiceNull() As Boolean
            Return Me.IsNull(Me.tablePittogrammi.ptCodiceColumn)
        End Function
        
        ''' <summary>
        ''' Sets ptCodice to DBNull. Afterwards the getter throws StrongTypingException until a new
        ''' code is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptCodiceNull()
            Me(Me.tablePittogrammi.ptCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when no user note is stored, meaning the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tablePittogrammi.ptNoteUtenteColumn)
        End Function
        
        ''' <summary>
        ''' Clears the user note by writing DBNull through the indexer, which fires the same change
        ''' events as an ordinary assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptNoteUtenteNull()
            Me(Me.tablePittogrammi.ptNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ptOrdine for DBNull. An Integer property cannot return Nothing for it, so this
        ''' check is the only way to detect an unset value without catching an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptOrdineNull() As Boolean
            Return Me.IsNull(Me.tablePittogrammi.ptOrdineColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ptOrdine. Afterwards ptOrdine reads throw StrongTypingException and
        ''' IsptOrdineNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptOrdineNull()
            Me(Me.tablePittogrammi.ptOrdineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FasiVitaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once in the constructor, so that every accessor below can reach
        ''' the FasiVita column objects without casting Me.Table again.
        ''' </summary>
        Private tableFasiVita As FasiVitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available only after MyBase.New has tied the row to its table, hence
            ' this order. If the table is not a FasiVitaDataTable, the CType throws
            ' InvalidCastException and the constructor fails.
            Me.tableFasiVita = CType(Me.Table,FasiVitaDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the fvDescrizione cell through the cached table's column object. A
        ''' DBNull read becomes StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fvDescrizione() As String
            Get
                Try 
                    ' CType to String throws InvalidCastException on DBNull, and the Catch below
                    ' turns it into StrongTypingException naming fvDescrizione and FasiVita.
                    Return CType(Me(Me.tableFasiVita.fvDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fvDescrizione' in table 'FasiVita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFasiVita.fvDescrizioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor for fvId with no Try, so a DBNull cell raises InvalidCastException
        ''' directly rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fvId() As Integer
            Get
                Return CType(Me(Me.tableFasiVita.fvIdColumn),Integer)
            End Get
            Set
                Me(Me.tableFasiVita.fvIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for the fvNoteUtente text cell. Test IsfvNoteUtenteNull before reading, because
        ''' the getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fvNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableFasiVita.fvNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fvNoteUtente' in table 'FasiVita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFasiVita.fvNoteUtenteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer cell that can be DBNull. For example, a stored 2 reads back as 2, and an unset
        ''' cell throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fvOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFasiVita.fvOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fvOrdine' in table 'FasiVita' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment runs through the DataRow indexer, so the column's constraints and
                ' the table's column change events apply.
                Me(Me.tableFasiVita.fvOrdineColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when fvDescrizione is DBNull. Reading the property in that state would
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfvDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableFasiVita.fvDescrizioneColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull into fvDescrizione, so IsfvDescrizioneNull becomes True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfvDescrizioneNull()
            Me(Me.tableFasiVita.fvDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the fvNoteUtente cell for DBNull without risking the exception its getter would
        ''' raise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfvNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableFasiVita.fvNoteUtenteColumn)
        End Function
        
        ''' <summary>
        ''' Clears fvNoteUtente to DBNull. An empty string would count as a stored value instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfvNoteUtenteNull()
            Me(Me.tableFasiVita.fvNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks fvOrdine for DBNull. The Integer getter cannot express "unset", so test here
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfvOrdineNull() As Boolean
            Return Me.IsNull(Me.tableFasiVita.fvOrdineColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in fvOrdine. Until a number is assigned again, fvOrdine reads throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfvOrdineNull()
            Me(Me.tableFasiVita.fvOrdineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DatiModuloRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about. Only the reference is stored, so a handler that edits it
        ''' edits the row in its table.
        ''' </summary>
        Private eventRow As DatiModuloRow
        
        ''' <summary>
        ''' DataRowAction is a flags enum with the values Nothing, Delete, Change, Rollback, Commit,
        ''' Add, ChangeOriginal and ChangeCurrentAndOriginal, saying what was done to the row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checking them. A Nothing row is kept and later returned by
        ''' Row as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DatiModuloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed as DatiModuloRow, so handlers can use its column properties without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DatiModuloRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' When this reports Delete for a row already deleted, its current values can no longer be
        ''' read. Reading them throws DeletedRowInaccessibleException, so read
        ''' DataRowVersion.Original instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ElementiCompilativiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ElementiCompilativiRow the event concerns, held by reference.
        ''' </summary>
        Private eventRow As ElementiCompilativiRow
        
        ''' <summary>
        ''' What was done to the row. Because DataRowAction is a flags enum, test combined values
        ''' with And rather than with equality.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' No setters exist and both fields are private, so every handler of one event sees the
        ''' same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ElementiCompilativiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same object that is stored in the table, so comparing it by reference with
        ''' rows from the table works.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ElementiCompilativiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Add means the row has just joined its table, and its RowState is Added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VariabiliRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The VariabiliRow that the change applies to.
        ''' </summary>
        Private eventRow As VariabiliRow
        
        ''' <summary>
        ''' The kind of change. Change means a cell value of the row was modified.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' MyBase.New runs the parameterless EventArgs constructor, which holds no state. All the
        ''' data this event carries comes from the two arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VariabiliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives the typed row, so VariabiliRow members are available at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VariabiliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Commit means AcceptChanges ran on the row, leaving its RowState Unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FtRiepilogoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the FtRiepilogoRow in question.
        ''' </summary>
        Private eventRow As FtRiepilogoRow
        
        ''' <summary>
        ''' Rollback here means RejectChanges restored the row's original values.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both fields are assigned only here, which fixes the event's content for its whole life.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FtRiepilogoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only, so a handler cannot swap the row that the other handlers will see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FtRiepilogoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing is a legal DataRowAction value and signals no change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FtValutazioneRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The FtValutazioneRow involved, held by reference.
        ''' </summary>
        Private eventRow As FtValutazioneRow
        
        ''' <summary>
        ''' The action, fixed at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps exactly what it is given, with no copying or validation of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FtValutazioneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed FtValutazioneRow, so no cast from DataRow is needed in handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FtValutazioneRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' For Delete, read cells through the Original version, because the current version of a
        ''' deleted row cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FtAllegatiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The FtAllegatiRow that changed.
        ''' </summary>
        Private eventRow As FtAllegatiRow
        
        ''' <summary>
        ''' What happened to it, as a DataRowAction flags value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action as given. A Nothing row is not rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FtAllegatiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row reference unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FtAllegatiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action. Compare it with DataRowAction members, for example Add or
        ''' Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FtImmaginiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The FtImmaginiRow involved in the event.
        ''' </summary>
        Private eventRow As FtImmaginiRow
        
        ''' <summary>
        ''' The change kind recorded for this event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Fixes the row and the action for this event instance. Neither can change afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FtImmaginiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row, shared with its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FtImmaginiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action, unchanged since construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArVariabiliRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ArVariabiliRow carried by this event.
        ''' </summary>
        Private eventRow As ArVariabiliRow
        
        ''' <summary>
        ''' The DataRowAction carried by this event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Plain capture of both arguments. Whatever is passed is what handlers later read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArVariabiliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed accessor, so handlers avoid casting a DataRow to ArVariabiliRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArVariabiliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Add, Change, Delete, Commit and Rollback are the common values here. Combined values
        ''' need a bitwise test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FtVariabiliRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The FtVariabiliRow this event refers to.
        ''' </summary>
        Private eventRow As FtVariabiliRow
        
        ''' <summary>
        ''' The action taken on that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the pair. The EventArgs base constructor adds no state of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FtVariabiliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row by reference, so edits through it reach the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FtVariabiliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only action. Its value is fixed when the event object is built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArImmaginiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ArImmaginiRow affected.
        ''' </summary>
        Private eventRow As ArImmaginiRow
        
        ''' <summary>
        ''' The action applied to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and the action once. Both are exposed read-only afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArImmaginiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row, without any cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArImmaginiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' When this reports Delete, current cell values may no longer be readable, so use the
        ''' Original row version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArValutazioneRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ArValutazioneRow affected by the change.
        ''' </summary>
        Private eventRow As ArValutazioneRow
        
        ''' <summary>
        ''' The change type, as DataRowAction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Assigns both fields. Nothing else sets them later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArValutazioneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed ArValutazioneRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArValutazioneRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The stored action. For example, Commit follows AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArRiepilogoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ArRiepilogoRow involved.
        ''' </summary>
        Private eventRow As ArRiepilogoRow
        
        ''' <summary>
        ''' The action recorded for it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the references exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArRiepilogoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row, shared with the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArRiepilogoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action. Rollback follows RejectChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArValutazioneAssistitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ArValutazioneAssistitaRow that changed.
        ''' </summary>
        Private eventRow As ArValutazioneAssistitaRow
        
        ''' <summary>
        ''' What was done to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Fixes the row and the action for this event object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArValutazioneAssistitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed to ArValutazioneAssistitaRow for direct column access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArValutazioneAssistitaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction value. Test flags with And when more than one may be set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArVAElementiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ArVAElementiRow the event concerns.
        ''' </summary>
        Private eventRow As ArVAElementiRow
        
        ''' <summary>
        ''' The change kind.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Plain capture of the two constructor arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArVAElementiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row, by reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArVAElementiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action, read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArVASequenzaRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ArVASequenzaRow involved.
        ''' </summary>
        Private eventRow As ArVASequenzaRow
        
        ''' <summary>
        ''' The DataRowAction applied.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values without checks. A Nothing row comes back unchanged from Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArVASequenzaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed ArVASequenzaRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArVASequenzaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The stored action value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArVARisposteRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ArVARisposteRow the event refers to.
        ''' </summary>
        Private eventRow As ArVARisposteRow
        
        ''' <summary>
        ''' What happened to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Assigns the row and the action once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArVARisposteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row object that is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArVARisposteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action as given to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CopertineRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The CopertineRow affected.
        ''' </summary>
        Private eventRow As CopertineRow
        
        ''' <summary>
        ''' The action on it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures both arguments. There is no way to change them later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CopertineRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed CopertineRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CopertineRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action. Delete means the row's current values may be unreadable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RevisioniRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The RevisioniRow involved.
        ''' </summary>
        Private eventRow As RevisioniRow
        
        ''' <summary>
        ''' The DataRowAction recorded.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RevisioniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row accessor, with no cast needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RevisioniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only action value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NormeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The NormeRow the event is about.
        ''' </summary>
        Private eventRow As NormeRow
        
        ''' <summary>
        ''' The change applied to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the pair once, with no validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NormeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed NormeRow, by reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NormeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The stored action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IntestazioniRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The IntestazioniRow affected.
        ''' </summary>
        Private eventRow As IntestazioniRow
        
        ''' <summary>
        ''' Its DataRowAction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Assigns both fields. Handlers then read them through the properties below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IntestazioniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed IntestazioniRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IntestazioniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the recorded action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DirettiveRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The DirettiveRow involved.
        ''' </summary>
        Private eventRow As DirettiveRow
        
        ''' <summary>
        ''' What was done to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the pair exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DirettiveRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed DirettiveRow, shared with the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DirettiveRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action, unchanged since construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DisposizioniRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The DisposizioniRow the event concerns.
        ''' </summary>
        Private eventRow As DisposizioniRow
        
        ''' <summary>
        ''' The DataRowAction applied.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Fixes the row and the action for this event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DisposizioniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row, without any cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DisposizioniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The stored action. Combined flag values need a bitwise test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArCriticitaTipologiaRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ArCriticitaTipologiaRow affected.
        ''' </summary>
        Private eventRow As ArCriticitaTipologiaRow
        
        ''' <summary>
        ''' The change kind.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Plain capture of both arguments. A Nothing row is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArCriticitaTipologiaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed to ArCriticitaTipologiaRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArCriticitaTipologiaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The recorded DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DocumentiAllegatiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The DocumentiAllegatiRow involved.
        ''' </summary>
        Private eventRow As DocumentiAllegatiRow
        
        ''' <summary>
        ''' What happened to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DocumentiAllegatiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row, by reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DocumentiAllegatiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action as given to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ToDoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ToDoRow
        
        ''' <summary>
        ''' Keeps the row and its DataRowAction. Neither is checked, so a Nothing row is stored as
        ''' is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ToDoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ToDoRow
            Get
                Return Me.eventRow
            End Get
        End Property
    End Class
    
End Class
