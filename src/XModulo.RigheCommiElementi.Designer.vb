Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CommiRow
        Inherits Global.System.Data.DataRow
        
        Private tableCommi As CommiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comOrdine' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comSottoVersione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comSottoVersioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comSottoVersione' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comSottoVersioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comTesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comTestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comTesto' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comTestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comTipo' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comTitolo' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comVersione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comVersioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comVersione' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comVersioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommi.cvNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cvNumero' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.cvNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rvNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommi.rvNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rvNumero' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.rvNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommi.sezNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sezNumero' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.sezNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequisitiValutativiRowParent() As RequisitiValutativiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RequisitiValutativiCommi")),RequisitiValutativiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RequisitiValutativiCommi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomCheckSumNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comCheckSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomCheckSumNull()
            Me(Me.tableCommi.comCheckSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomDescrizioneNull()
            Me(Me.tableCommi.comDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomNoteUtenteNull()
            Me(Me.tableCommi.comNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomNumeroNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomNumeroNull()
            Me(Me.tableCommi.comNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomOrdineNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomOrdineNull()
            Me(Me.tableCommi.comOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomSottoVersioneNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comSottoVersioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomSottoVersioneNull()
            Me(Me.tableCommi.comSottoVersioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomTestoNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comTestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomTestoNull()
            Me(Me.tableCommi.comTestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomTipoNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomTipoNull()
            Me(Me.tableCommi.comTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomTitoloNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomTitoloNull()
            Me(Me.tableCommi.comTitoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomVersioneNull() As Boolean
            Return Me.IsNull(Me.tableCommi.comVersioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomVersioneNull()
            Me(Me.tableCommi.comVersioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscvNumeroNull() As Boolean
            Return Me.IsNull(Me.tableCommi.cvNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcvNumeroNull()
            Me(Me.tableCommi.cvNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrvNumeroNull() As Boolean
            Return Me.IsNull(Me.tableCommi.rvNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrvNumeroNull()
            Me(Me.tableCommi.rvNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssezNumeroNull() As Boolean
            Return Me.IsNull(Me.tableCommi.sezNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsezNumeroNull()
            Me(Me.tableCommi.sezNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEsempiRows() As EsempiRow()
            If (Me.Table.ChildRelations("CommiEsempi") Is Nothing) Then
                Return New EsempiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CommiEsempi")),EsempiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAiutiValutativiRows() As AiutiValutativiRow()
            If (Me.Table.ChildRelations("CommiAiutiValutativi") Is Nothing) Then
                Return New AiutiValutativiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CommiAiutiValutativi")),AiutiValutativiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAiutiCompilativiRows() As AiutiCompilativiRow()
            If (Me.Table.ChildRelations("CommiAiutiCompilativi") Is Nothing) Then
                Return New AiutiCompilativiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CommiAiutiCompilativi")),AiutiCompilativiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetElementiValutativiRows() As ElementiValutativiRow()
            If (Me.Table.ChildRelations("CommiElementiValutativi") Is Nothing) Then
                Return New ElementiValutativiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CommiElementiValutativi")),ElementiValutativiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAllegatiRows() As AllegatiRow()
            If (Me.Table.ChildRelations("CommiAllegati") Is Nothing) Then
                Return New AllegatiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CommiAllegati")),AllegatiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ElementiCompilativiRow
        Inherits Global.System.Data.DataRow
        
        Private tableElementiCompilativi As ElementiCompilativiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableElementiCompilativi = CType(Me.Table,ElementiCompilativiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.ccNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ccNumero' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.ccNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecAiuto() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.ecAiutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecAiuto' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.ecAiutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecCodice() As String
            Get
                Return CType(Me(Me.tableElementiCompilativi.ecCodiceColumn),String)
            End Get
            Set
                Me(Me.tableElementiCompilativi.ecCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.ecDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecDescrizione' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.ecDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecDimensione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.ecDimensioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecDimensione' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.ecDimensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecEsempio() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.ecEsempioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecEsempio' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.ecEsempioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecEtichetta() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.ecEtichettaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecEtichetta' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.ecEtichettaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.ecNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecNoteUtente' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.ecNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.ecOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecOrdine' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.ecOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.ecTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecTipo' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.ecTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.parNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parNumero' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.parNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.rcNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcNumero' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.rcNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiCompilativi.sezNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sezNumero' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiCompilativi.sezNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParagrafiRowParent() As ParagrafiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ParagrafiElementiCompilativi")),ParagrafiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ParagrafiElementiCompilativi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsccNumeroNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ccNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetccNumeroNull()
            Me(Me.tableElementiCompilativi.ccNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecAiutoNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ecAiutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecAiutoNull()
            Me(Me.tableElementiCompilativi.ecAiutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ecDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecDescrizioneNull()
            Me(Me.tableElementiCompilativi.ecDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecDimensioneNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ecDimensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecDimensioneNull()
            Me(Me.tableElementiCompilativi.ecDimensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecEsempioNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ecEsempioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecEsempioNull()
            Me(Me.tableElementiCompilativi.ecEsempioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecEtichettaNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ecEtichettaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecEtichettaNull()
            Me(Me.tableElementiCompilativi.ecEtichettaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ecNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecNoteUtenteNull()
            Me(Me.tableElementiCompilativi.ecNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecOrdineNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ecOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecOrdineNull()
            Me(Me.tableElementiCompilativi.ecOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecTipoNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ecTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecTipoNull()
            Me(Me.tableElementiCompilativi.ecTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparNumeroNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.parNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparNumeroNull()
            Me(Me.tableElementiCompilativi.parNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrcNumeroNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.rcNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrcNumeroNull()
            Me(Me.tableElementiCompilativi.rcNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssezNumeroNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.sezNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsezNumeroNull()
            Me(Me.tableElementiCompilativi.sezNumeroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ElementiMultipliRow
        Inherits Global.System.Data.DataRow
        
        Private tableElementiMultipli As ElementiMultipliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableElementiMultipli = CType(Me.Table,ElementiMultipliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableElementiMultipli.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableElementiMultipli.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableElementiMultipli.emDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emDescrizione' in table 'ElementiMultipli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElementiMultipli.emDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emId() As Integer
            Get
                Return CType(Me(Me.tableElementiMultipli.emIdColumn),Integer)
            End Get
            Set
                Me(Me.tableElementiMultipli.emIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
