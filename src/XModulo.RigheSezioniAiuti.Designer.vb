Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RisposteMultipleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrmTitoloNull()
            Me(Me.tableRisposteMultiple.rmTitoloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SezioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableSezioni As SezioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSezioni = CType(Me.Table,SezioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableSezioni.sezDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sezDescrizione' in table 'Sezioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioni.sezDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSezioni.sezNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sezNoteUtente' in table 'Sezioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioni.sezNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Return CType(Me(Me.tableSezioni.sezNumeroColumn),String)
            End Get
            Set
                Me(Me.tableSezioni.sezNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSezioni.sezOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sezOrdine' in table 'Sezioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioni.sezOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezStampabile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSezioni.sezStampabileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sezStampabile' in table 'Sezioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioni.sezStampabileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSezioni.sezTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sezTipo' in table 'Sezioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioni.sezTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSezioni.sezTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sezTitolo' in table 'Sezioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioni.sezTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssezDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableSezioni.sezDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsezDescrizioneNull()
            Me(Me.tableSezioni.sezDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssezNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableSezioni.sezNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsezNoteUtenteNull()
            Me(Me.tableSezioni.sezNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssezOrdineNull() As Boolean
            Return Me.IsNull(Me.tableSezioni.sezOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsezOrdineNull()
            Me(Me.tableSezioni.sezOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssezStampabileNull() As Boolean
            Return Me.IsNull(Me.tableSezioni.sezStampabileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsezStampabileNull()
            Me(Me.tableSezioni.sezStampabileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssezTipoNull() As Boolean
            Return Me.IsNull(Me.tableSezioni.sezTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsezTipoNull()
            Me(Me.tableSezioni.sezTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssezTitoloNull() As Boolean
            Return Me.IsNull(Me.tableSezioni.sezTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsezTitoloNull()
            Me(Me.tableSezioni.sezTitoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCapitoliValutativiRows() As CapitoliValutativiRow()
            If (Me.Table.ChildRelations("SezioniCapitoliValutativi") Is Nothing) Then
                Return New CapitoliValutativiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("SezioniCapitoliValutativi")),CapitoliValutativiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCapitoliCompilativiRows() As CapitoliCompilativiRow()
            If (Me.Table.ChildRelations("SezioniCapitoliCompilativi") Is Nothing) Then
                Return New CapitoliCompilativiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("SezioniCapitoliCompilativi")),CapitoliCompilativiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ParagrafiRow
        Inherits Global.System.Data.DataRow
        
        Private tableParagrafi As ParagrafiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParagrafi = CType(Me.Table,ParagrafiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccNumero() As String
            Get
                Return CType(Me(Me.tableParagrafi.ccNumeroColumn),String)
            End Get
            Set
                Me(Me.tableParagrafi.ccNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parAiuto() As String
            Get
                Try 
                    Return CType(Me(Me.tableParagrafi.parAiutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parAiuto' in table 'Paragrafi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParagrafi.parAiutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableParagrafi.parDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parDescrizione' in table 'Paragrafi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParagrafi.parDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parEsempio() As String
            Get
                Try 
                    Return CType(Me(Me.tableParagrafi.parEsempioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parEsempio' in table 'Paragrafi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParagrafi.parEsempioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableParagrafi.parNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parNoteUtente' in table 'Paragrafi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParagrafi.parNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parNumero() As String
            Get
                Return CType(Me(Me.tableParagrafi.parNumeroColumn),String)
            End Get
            Set
                Me(Me.tableParagrafi.parNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParagrafi.parOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parOrdine' in table 'Paragrafi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParagrafi.parOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parTesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableParagrafi.parTestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parTesto' in table 'Paragrafi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParagrafi.parTestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableParagrafi.parTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parTitolo' in table 'Paragrafi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParagrafi.parTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcNumero() As String
            Get
                Return CType(Me(Me.tableParagrafi.rcNumeroColumn),String)
            End Get
            Set
                Me(Me.tableParagrafi.rcNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Return CType(Me(Me.tableParagrafi.sezNumeroColumn),String)
            End Get
            Set
                Me(Me.tableParagrafi.sezNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequisitiCompilativiRowParent() As RequisitiCompilativiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RequisitiCompilativiParagrafi")),RequisitiCompilativiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RequisitiCompilativiParagrafi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparAiutoNull() As Boolean
            Return Me.IsNull(Me.tableParagrafi.parAiutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparAiutoNull()
            Me(Me.tableParagrafi.parAiutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableParagrafi.parDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparDescrizioneNull()
            Me(Me.tableParagrafi.parDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparEsempioNull() As Boolean
            Return Me.IsNull(Me.tableParagrafi.parEsempioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparEsempioNull()
            Me(Me.tableParagrafi.parEsempioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableParagrafi.parNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparNoteUtenteNull()
            Me(Me.tableParagrafi.parNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparOrdineNull() As Boolean
            Return Me.IsNull(Me.tableParagrafi.parOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparOrdineNull()
            Me(Me.tableParagrafi.parOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparTestoNull() As Boolean
            Return Me.IsNull(Me.tableParagrafi.parTestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparTestoNull()
            Me(Me.tableParagrafi.parTestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparTitoloNull() As Boolean
            Return Me.IsNull(Me.tableParagrafi.parTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparTitoloNull()
            Me(Me.tableParagrafi.parTitoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetElementiCompilativiRows() As ElementiCompilativiRow()
            If (Me.Table.ChildRelations("ParagrafiElementiCompilativi") Is Nothing) Then
                Return New ElementiCompilativiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ParagrafiElementiCompilativi")),ElementiCompilativiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AiutiCompilativiRow
        Inherits Global.System.Data.DataRow
        
        Private tableAiutiCompilativi As AiutiCompilativiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAiutiCompilativi = CType(Me.Table,AiutiCompilativiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acDescrizioneA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiCompilativi.acDescrizioneAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acDescrizioneA' in table 'AiutiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiCompilativi.acDescrizioneAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acDescrizioneB() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiCompilativi.acDescrizioneBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acDescrizioneB' in table 'AiutiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiCompilativi.acDescrizioneBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acDescrizioneC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiCompilativi.acDescrizioneCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acDescrizioneC' in table 'AiutiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiCompilativi.acDescrizioneCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAiutiCompilativi.acIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acId' in table 'AiutiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiCompilativi.acIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiCompilativi.acTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acTipo' in table 'AiutiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiCompilativi.acTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiCompilativi.acTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acTitolo' in table 'AiutiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiCompilativi.acTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableAiutiCompilativi.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableAiutiCompilativi.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommiRow() As CommiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CommiAiutiCompilativi")),CommiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CommiAiutiCompilativi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacDescrizioneANull() As Boolean
            Return Me.IsNull(Me.tableAiutiCompilativi.acDescrizioneAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacDescrizioneANull()
            Me(Me.tableAiutiCompilativi.acDescrizioneAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacDescrizioneBNull() As Boolean
            Return Me.IsNull(Me.tableAiutiCompilativi.acDescrizioneBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacDescrizioneBNull()
            Me(Me.tableAiutiCompilativi.acDescrizioneBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacDescrizioneCNull() As Boolean
            Return Me.IsNull(Me.tableAiutiCompilativi.acDescrizioneCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacDescrizioneCNull()
            Me(Me.tableAiutiCompilativi.acDescrizioneCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacIdNull() As Boolean
            Return Me.IsNull(Me.tableAiutiCompilativi.acIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacIdNull()
            Me(Me.tableAiutiCompilativi.acIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacTipoNull() As Boolean
            Return Me.IsNull(Me.tableAiutiCompilativi.acTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacTipoNull()
            Me(Me.tableAiutiCompilativi.acTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacTitoloNull() As Boolean
            Return Me.IsNull(Me.tableAiutiCompilativi.acTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacTitoloNull()
            Me(Me.tableAiutiCompilativi.acTitoloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AiutiValutativiRow
        Inherits Global.System.Data.DataRow
        
        Private tableAiutiValutativi As AiutiValutativiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAiutiValutativi = CType(Me.Table,AiutiValutativiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avDescrizioneA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiValutativi.avDescrizioneAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avDescrizioneA' in table 'AiutiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiValutativi.avDescrizioneAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avDescrizioneB() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiValutativi.avDescrizioneBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avDescrizioneB' in table 'AiutiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiValutativi.avDescrizioneBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avDescrizioneC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiValutativi.avDescrizioneCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avDescrizioneC' in table 'AiutiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiValutativi.avDescrizioneCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAiutiValutativi.avIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avId' in table 'AiutiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiValutativi.avIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAiutiValutativi.avTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avTipo' in table 'AiutiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAiutiValutativi.avTipoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
