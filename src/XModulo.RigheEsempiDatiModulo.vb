' XModulo is a DataSet, and this part of it defines strongly typed row classes for the
' AiutiValutativi, Esempi, Variabili, DatiModulo and Norme tables. Each row class wraps a DataRow
' and reads and writes cells through the indexer, using the column objects exposed by its typed
' table. Getters cast the stored object to String or Integer. For most nullable columns the getter
' turns a failed cast into a StrongTypingException that names the column and table, and an
' Is...Null/Set...Null pair lets callers test for or store DBNull. AiutiValutativiRow and
' EsempiRow can also reach a parent CommiRow through named relations in the same DataSet.
Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AiutiValutativiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the cell through the column object held by tableAiutiValutativi. If the cell holds
        ''' DBNull, CType to String throws InvalidCastException, and the getter rethrows it as a
        ''' StrongTypingException naming avTitolo and AiutiValutativi. Callers should test
        ''' IsavTitoloNull first when the value may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiValutativi.avTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so the
                    ' stack of the failed cast stays available when the typed exception is
                    ' handled.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avTitolo' in table 'AiutiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing goes through the DataRow indexer, so DataColumn and DataRow apply their
                ' usual type conversion and constraint checks here. The property itself adds no
                ' checks.
                Me(Me.tableAiutiValutativi.avTitoloColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no Try/Catch around this cast and no Is/Set null pair in this class, so a
        ''' DBNull in comCodice surfaces as a plain InvalidCastException rather than a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableAiutiValutativi.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableAiutiValutativi.comCodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Looks up the relation by the name "CommiAiutiValutativi" in the owning table's
        ''' ParentRelations on every access. GetParentRow then returns the matching parent row, or
        ''' Nothing when no parent row has this row's key values, and the result is cast to the
        ''' typed CommiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommiRow() As CommiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CommiAiutiValutativi")),CommiRow)
            End Get
            Set
                ' SetParentRow links this row to the given parent through the same named relation
                ' by copying the parent's key values into this row's child columns. The parent
                ' must belong to the same DataSet as this row.
                Me.SetParentRow(value, Me.Table.ParentRelations("CommiAiutiValutativi"))
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when the avDescrizioneA cell currently holds DBNull. DataRow.IsNull
        ''' reads the row's current version, so the check reflects edits made since the row was last
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavDescrizioneANull() As Boolean
            Return Me.IsNull(Me.tableAiutiValutativi.avDescrizioneAColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull.Value in avDescrizioneA. After this, IsavDescrizioneANull returns True,
        ''' and a strongly typed read of that column fails instead of returning a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavDescrizioneANull()
            Me(Me.tableAiutiValutativi.avDescrizioneAColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same null test as the other Is...Null methods, applied to avDescrizioneB.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavDescrizioneBNull() As Boolean
            Return Me.IsNull(Me.tableAiutiValutativi.avDescrizioneBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavDescrizioneBNull()
            Me(Me.tableAiutiValutativi.avDescrizioneBColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for avDescrizioneC. Used before reading that column when the cell may be
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavDescrizioneCNull() As Boolean
            Return Me.IsNull(Me.tableAiutiValutativi.avDescrizioneCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavDescrizioneCNull()
            Me(Me.tableAiutiValutativi.avDescrizioneCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether avId holds DBNull. Together with SetavIdNull, this lets callers clear
        ''' and test that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavIdNull() As Boolean
            Return Me.IsNull(Me.tableAiutiValutativi.avIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavIdNull()
            Me(Me.tableAiutiValutativi.avIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test and matching setter for avTipo. They follow the same DBNull convention as the
        ''' description columns above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavTipoNull() As Boolean
            Return Me.IsNull(Me.tableAiutiValutativi.avTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavTipoNull()
            Me(Me.tableAiutiValutativi.avTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavTitoloNull() As Boolean
            Return Me.IsNull(Me.tableAiutiValutativi.avTitoloColumn)
        End Function
        
        ''' <summary>
        ''' Clears avTitolo by storing DBNull. The avTitolo getter above then throws
        ''' StrongTypingException until a string is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavTitoloNull()
            Me(Me.tableAiutiValutativi.avTitoloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EsempiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table that owns this row. It is cached once in the constructor so each accessor
        ''' reaches its column objects without casting Me.Table again.
        ''' </summary>
        Private tableEsempi As EsempiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast assumes the owning table is an EsempiDataTable. Any other table type would
            ' make CType throw InvalidCastException here, so the row would not be created.
            Me.tableEsempi = CType(Me.Table,EsempiDataTable)
        End Sub
        
        ''' <summary>
        ''' comCodice is read without a Try/Catch and has no Is/Set null pair. A DBNull here raises
        ''' the raw InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableEsempi.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableEsempi.comCodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: for a new Esempi row whose esDescrizioneA was never set and holds DBNull,
        ''' IsesDescrizioneANull returns True. Reading esDescrizioneA throws StrongTypingException
        ''' with the message "The value for column 'esDescrizioneA' in table 'Esempi' is DBNull."
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esDescrizioneA() As String
            Get
                Try 
                    Return CType(Me(Me.tableEsempi.esDescrizioneAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esDescrizioneA' in table 'Esempi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEsempi.esDescrizioneAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException handling as esDescrizioneA, for the B column. Guard
        ''' reads with IsesDescrizioneBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esDescrizioneB() As String
            Get
                Try 
                    Return CType(Me(Me.tableEsempi.esDescrizioneBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esDescrizioneB' in table 'Esempi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEsempi.esDescrizioneBColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for esDescrizioneC. Writing Nothing or a string goes through the indexer,
        ''' and the column's own rules decide what is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esDescrizioneC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEsempi.esDescrizioneCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esDescrizioneC' in table 'Esempi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEsempi.esDescrizioneCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' esId is unboxed straight to Integer with no Try/Catch, and this class has no IsesIdNull.
        ''' A DBNull in this cell therefore throws InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esId() As Integer
            Get
                Return CType(Me(Me.tableEsempi.esIdColumn),Integer)
            End Get
            Set
                Me(Me.tableEsempi.esIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' esTipo follows the guarded pattern: a DBNull becomes a StrongTypingException, and
        ''' IsesTipoNull/SetesTipoNull handle the empty case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEsempi.esTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esTipo' in table 'Esempi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEsempi.esTipoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' esTitolo uses the same guarded read as the other text columns of Esempi.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEsempi.esTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esTitolo' in table 'Esempi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEsempi.esTitoloColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer getter cannot return a sentinel for a missing value. For example, a stored 3
        ''' returns 3, while a DBNull throws StrongTypingException. Use IsesOrdineNull to tell an
        ''' empty cell apart from a real 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEsempi.esOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esOrdine' in table 'Esempi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEsempi.esOrdineColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent navigation through the relation named "CommiEsempi". The lookup and the
        ''' Nothing-when-no-match behaviour are the same as AiutiValutativiRow.CommiRow, but with
        ''' this table's relation name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommiRow() As CommiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CommiEsempi")),CommiRow)
            End Get
            Set
                ' Links this row to the given CommiRow by copying the parent's key into this row's
                ' child columns of "CommiEsempi". The parent has to live in the same DataSet.
                Me.SetParentRow(value, Me.Table.ParentRelations("CommiEsempi"))
            End Set
        End Property
        
        ''' <summary>
        ''' Is/Set null pairs for esDescrizioneA through esOrdine. Each tests or stores DBNull in
        ''' one column through the cached tableEsempi column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesDescrizioneANull() As Boolean
            Return Me.IsNull(Me.tableEsempi.esDescrizioneAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesDescrizioneANull()
            Me(Me.tableEsempi.esDescrizioneAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesDescrizioneBNull() As Boolean
            Return Me.IsNull(Me.tableEsempi.esDescrizioneBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesDescrizioneBNull()
            Me(Me.tableEsempi.esDescrizioneBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesDescrizioneCNull() As Boolean
            Return Me.IsNull(Me.tableEsempi.esDescrizioneCColumn)
        End Function
        
        ''' <summary>
        ''' Clearing esDescrizioneC stores DBNull.Value, so later reads must check
        ''' IsesDescrizioneCNull before using esDescrizioneC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesDescrizioneCNull()
            Me(Me.tableEsempi.esDescrizioneCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesTipoNull() As Boolean
            Return Me.IsNull(Me.tableEsempi.esTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesTipoNull()
            Me(Me.tableEsempi.esTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesTitoloNull() As Boolean
            Return Me.IsNull(Me.tableEsempi.esTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesTitoloNull()
            Me(Me.tableEsempi.esTitoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only way to know whether esOrdine has a value, because its Integer getter throws on
        ''' DBNull instead of returning a default such as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesOrdineNull() As Boolean
            Return Me.IsNull(Me.tableEsempi.esOrdineColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in esOrdine, turning it back into "no order value" as seen by
        ''' IsesOrdineNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesOrdineNull()
            Me(Me.tableEsempi.esOrdineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VariabiliRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for Variabili rows. It is assigned in the constructor and read by
        ''' every accessor below.
        ''' </summary>
        Private tableVariabili As VariabiliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVariabili = CType(Me.Table,VariabiliDataTable)
        End Sub
        
        ''' <summary>
        ''' varValore may be DBNull. The getter turns that case into a StrongTypingException, so
        ''' check IsvarValoreNull when the value can be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property varValore() As String
            Get
                Try 
                    Return CType(Me(Me.tableVariabili.varValoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'varValore' in table 'Variabili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVariabili.varValoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' varVariabile is read without the guard and has no null pair. A DBNull here gives the
        ''' plain InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property varVariabile() As String
            Get
                Return CType(Me(Me.tableVariabili.varVariabileColumn),String)
            End Get
            Set
                Me(Me.tableVariabili.varVariabileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for varValore. It is the only nullable column this row class exposes helpers
        ''' for.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvarValoreNull() As Boolean
            Return Me.IsNull(Me.tableVariabili.varValoreColumn)
        End Function
        
        ''' <summary>
        ''' Sets varValore to DBNull.Value. After this call the varValore getter throws until a new
        ''' string is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvarValoreNull()
            Me(Me.tableVariabili.varValoreColumn) = Global.System.Convert.DBNull
        End Sub
                
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DatiModuloRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed DatiModulo table cached at construction. All dm... accessors go through its column
        ''' properties.
        ''' </summary>
        Private tableDatiModulo As DatiModuloDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiModulo = CType(Me.Table,DatiModuloDataTable)
        End Sub
        
        ''' <summary>
        ''' dmData is stored and returned as a String. A DBNull becomes a StrongTypingException
        ''' naming dmData, so check IsdmDataNull first when the value may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmData() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiModulo.dmDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmData' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiModulo.dmDataColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dmId is unboxed to Integer with no guard and no null pair. It must hold a value whenever
        ''' it is read, or CType throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmId() As Integer
            Get
                Return CType(Me(Me.tableDatiModulo.dmIdColumn),Integer)
            End Get
            Set
                Me(Me.tableDatiModulo.dmIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read of dmLingua. IsdmLinguaNull and SetdmLinguaNull handle the DBNull
        ''' case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmLingua() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiModulo.dmLinguaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmLingua' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiModulo.dmLinguaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read of dmNote. It behaves like dmLingua.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiModulo.dmNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmNote' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiModulo.dmNoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dmSchema is an Integer column with the DBNull guard. A missing value throws
        ''' StrongTypingException rather than returning 0, so test IsdmSchemaNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmSchema() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiModulo.dmSchemaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmSchema' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiModulo.dmSchemaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read of dmSoftware, following the same rules as the other text columns of
        ''' DatiModulo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmSoftware() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiModulo.dmSoftwareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmSoftware' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiModulo.dmSoftwareColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read of dmTipo. Writes go through the indexer with the column's own
        ''' conversion rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiModulo.dmTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmTipo' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiModulo.dmTipoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dmVersione and dmSottoversione are separate Integer columns, and each can be DBNull on
        ''' its own. Reading either one without checking its Is...Null method can throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmVersione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiModulo.dmVersioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmVersione' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiModulo.dmVersioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Integer read as dmVersione, for dmSottoversione.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmSottoversione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiModulo.dmSottoversioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmSottoversione' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiModulo.dmSottoversioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Is/Set null pairs for every guarded column of DatiModulo. Each one tests for or writes
        ''' DBNull.Value in a single column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmDataNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmDataNull()
            Me(Me.tableDatiModulo.dmDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmLinguaNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmLinguaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmLinguaNull()
            Me(Me.tableDatiModulo.dmLinguaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmNoteNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmNoteNull()
            Me(Me.tableDatiModulo.dmNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes an empty dmSchema from a stored number, because the Integer getter has no
        ''' value it can return for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmSchemaNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmSchemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmSchemaNull()
            Me(Me.tableDatiModulo.dmSchemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmSoftwareNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmSoftwareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmSoftwareNull()
            Me(Me.tableDatiModulo.dmSoftwareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmTipoNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmTipoNull()
            Me(Me.tableDatiModulo.dmTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmVersioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmVersioneColumn)
        End Function
        
        ''' <summary>
        ''' Clears dmVersione to DBNull. Code that later reads dmVersione must then go through
        ''' IsdmVersioneNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmVersioneNull()
            Me(Me.tableDatiModulo.dmVersioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmSottoversioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmSottoversioneColumn)
        End Function
        
        ''' <summary>
        ''' Clears dmSottoversione. This is independent of dmVersione, so one can be empty while the
        ''' other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmSottoversioneNull()
            Me(Me.tableDatiModulo.dmSottoversioneColumn) = Global.System.Convert.DBNull
        End Sub
                
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NormeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNorme = CType(Me.Table,NormeDataTable)
        End Sub
        
        ''' <summary>
        ''' norAnno is held as a String. A DBNull read becomes a StrongTypingException naming
        ''' norAnno, and IsnorAnnoNull tests for that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norAnno() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norAnnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norAnno' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norAnnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read of norCorrispondenza. A missing value throws StrongTypingException
        ''' instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norCorrispondenza() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norCorrispondenzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norCorrispondenza' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norCorrispondenzaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read of norDescrizione, with the same DBNull handling as the other
        ''' guarded Norme columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norDescrizione' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norDescrizioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' norEn, norIso, norNumero, norRevisione and norUnicei are read without a Try/Catch. A
        ''' DBNull in any of them surfaces as the plain InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norEn() As String
            Get
                Return CType(Me(Me.tableNorme.norEnColumn),String)
            End Get
            Set
                Me(Me.tableNorme.norEnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norIso() As String
            Get
                Return CType(Me(Me.tableNorme.norIsoColumn),String)
            End Get
            Set
                Me(Me.tableNorme.norIsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norNumero() As String
            Get
                Return CType(Me(Me.tableNorme.norNumeroColumn),String)
            End Get
            Set
                Me(Me.tableNorme.norNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norRevisione() As String
            Get
                Return CType(Me(Me.tableNorme.norRevisioneColumn),String)
            End Get
            Set
                Me(Me.tableNorme.norRevisioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read of norTipoNorma. The original cast failure is kept as the inner
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norTipoNorma() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norTipoNormaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norTipoNorma' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norTipoNormaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read of norTitolo, following the same pattern as norDescrizione.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norTitolo' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norUnicei() As String
            Get
                Return CType(Me(Me.tableNorme.norUniceiColumn),String)
            End Get
            Set
                Me(Me.tableNorme.norUniceiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' norOrdinamentoUno, norOrdinamentoDue and norOrdinamentoTre are separate String columns,
        ''' each read with the DBNull guard. Any one of them can be empty while the others hold
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norOrdinamentoDue() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norOrdinamentoDueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norOrdinamentoDue' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norOrdinamentoDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norOrdinamentoTre() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norOrdinamentoTreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norOrdinamentoTre' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norOrdinamentoTreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norOrdinamentoUno() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norOrdinamentoUnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norOrdinamentoUno' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norOrdinamentoUnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reports whether norAnno holds DBNull. Check it before reading norAnno when the year may
        ''' be missing, so the getter does not throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnorAnnoNull() As Boolean
            Return Me.IsNull(Me.tableNorme.norAnnoColumn)
        End Function
                
    End Class
    
End Class
