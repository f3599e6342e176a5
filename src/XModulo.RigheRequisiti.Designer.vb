Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NormeParagrafi_RequisitiCompilativiRow
        Inherits Global.System.Data.DataRow
        
        Private tableNormeParagrafi_RequisitiCompilativi As NormeParagrafi_RequisitiCompilativiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiCompilativi.sezNumeroColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiCompilativi.sezNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NormeParagrafiRowParent() As NormeParagrafiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NormeParagrafiNormeParagrafi_RequisitiCompilativi")),NormeParagrafiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NormeParagrafiNormeParagrafi_RequisitiCompilativi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequisitiCompilativiRowParent() As RequisitiCompilativiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RequisitiCompilativiNormeParagrafi_RequisitiCompilativi")),RequisitiCompilativiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RequisitiCompilativiNormeParagrafi_RequisitiCompilativi"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NormeParagrafi_RequisitiValutativiRow
        Inherits Global.System.Data.DataRow
        
        Private tableNormeParagrafi_RequisitiValutativi As NormeParagrafi_RequisitiValutativiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNormeParagrafi_RequisitiValutativi = CType(Me.Table,NormeParagrafi_RequisitiValutativiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvNumero() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiValutativi.cvNumeroColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiValutativi.cvNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norEn() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiValutativi.norEnColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiValutativi.norEnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norIso() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiValutativi.norIsoColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiValutativi.norIsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norNumero() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiValutativi.norNumeroColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiValutativi.norNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norRevisione() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiValutativi.norRevisioneColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiValutativi.norRevisioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norUnicei() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiValutativi.norUniceiColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiValutativi.norUniceiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property npParagrafo() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiValutativi.npParagrafoColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiValutativi.npParagrafoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rvNumero() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiValutativi.rvNumeroColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiValutativi.rvNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Return CType(Me(Me.tableNormeParagrafi_RequisitiValutativi.sezNumeroColumn),String)
            End Get
            Set
                Me(Me.tableNormeParagrafi_RequisitiValutativi.sezNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NormeParagrafiRowParent() As NormeParagrafiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NormeParagrafiNormeParagrafi_RequisitiValutativi")),NormeParagrafiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NormeParagrafiNormeParagrafi_RequisitiValutativi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequisitiValutativiRowParent() As RequisitiValutativiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RequisitiValutativiNormeParagrafi_RequisitiValutativi")),RequisitiValutativiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RequisitiValutativiNormeParagrafi_RequisitiValutativi"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RequisitiCompilativiRow
        Inherits Global.System.Data.DataRow
        
        Private tableRequisitiCompilativi As RequisitiCompilativiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRequisitiCompilativi = CType(Me.Table,RequisitiCompilativiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccNumero() As String
            Get
                Return CType(Me(Me.tableRequisitiCompilativi.ccNumeroColumn),String)
            End Get
            Set
                Me(Me.tableRequisitiCompilativi.ccNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiCompilativi.rcDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcDescrizione' in table 'RequisitiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiCompilativi.rcDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiCompilativi.rcNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcNoteUtente' in table 'RequisitiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiCompilativi.rcNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcNumero() As String
            Get
                Return CType(Me(Me.tableRequisitiCompilativi.rcNumeroColumn),String)
            End Get
            Set
                Me(Me.tableRequisitiCompilativi.rcNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiCompilativi.rcOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcOrdine' in table 'RequisitiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiCompilativi.rcOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcTesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiCompilativi.rcTestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcTesto' in table 'RequisitiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiCompilativi.rcTestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiCompilativi.rcTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcTitolo' in table 'RequisitiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiCompilativi.rcTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Return CType(Me(Me.tableRequisitiCompilativi.sezNumeroColumn),String)
            End Get
            Set
                Me(Me.tableRequisitiCompilativi.sezNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapitoliCompilativiRowParent() As CapitoliCompilativiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CapitoliCompilativiRequisitiCompilativi")),CapitoliCompilativiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CapitoliCompilativiRequisitiCompilativi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrcDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiCompilativi.rcDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrcDescrizioneNull()
            Me(Me.tableRequisitiCompilativi.rcDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrcNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiCompilativi.rcNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrcNoteUtenteNull()
            Me(Me.tableRequisitiCompilativi.rcNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrcOrdineNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiCompilativi.rcOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrcOrdineNull()
            Me(Me.tableRequisitiCompilativi.rcOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrcTestoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiCompilativi.rcTestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrcTestoNull()
            Me(Me.tableRequisitiCompilativi.rcTestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrcTitoloNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiCompilativi.rcTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrcTitoloNull()
            Me(Me.tableRequisitiCompilativi.rcTitoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetParagrafiRows() As ParagrafiRow()
            If (Me.Table.ChildRelations("RequisitiCompilativiParagrafi") Is Nothing) Then
                Return New ParagrafiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RequisitiCompilativiParagrafi")),ParagrafiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNormeParagrafi_RequisitiCompilativiRows() As NormeParagrafi_RequisitiCompilativiRow()
            If (Me.Table.ChildRelations("RequisitiCompilativiNormeParagrafi_RequisitiCompilativi") Is Nothing) Then
                Return New NormeParagrafi_RequisitiCompilativiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RequisitiCompilativiNormeParagrafi_RequisitiCompilativi")),NormeParagrafi_RequisitiCompilativiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RequisitiValutativiRow
        Inherits Global.System.Data.DataRow
        
        Private tableRequisitiValutativi As RequisitiValutativiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRequisitiValutativi = CType(Me.Table,RequisitiValutativiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvNumero() As String
            Get
                Return CType(Me(Me.tableRequisitiValutativi.cvNumeroColumn),String)
            End Get
            Set
                Me(Me.tableRequisitiValutativi.cvNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rvDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiValutativi.rvDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rvDescrizione' in table 'RequisitiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiValutativi.rvDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rvNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiValutativi.rvNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rvNoteUtente' in table 'RequisitiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiValutativi.rvNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rvNumero() As String
            Get
                Return CType(Me(Me.tableRequisitiValutativi.rvNumeroColumn),String)
            End Get
            Set
                Me(Me.tableRequisitiValutativi.rvNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rvOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiValutativi.rvOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rvOrdine' in table 'RequisitiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiValutativi.rvOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rvTesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiValutativi.rvTestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rvTesto' in table 'RequisitiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiValutativi.rvTestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rvTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiValutativi.rvTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rvTitolo' in table 'RequisitiValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiValutativi.rvTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Return CType(Me(Me.tableRequisitiValutativi.sezNumeroColumn),String)
            End Get
            Set
                Me(Me.tableRequisitiValutativi.sezNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapitoliValutativiRowParent() As CapitoliValutativiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CapitoliValutativiRequisitiValutativi")),CapitoliValutativiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CapitoliValutativiRequisitiValutativi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrvDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiValutativi.rvDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrvDescrizioneNull()
            Me(Me.tableRequisitiValutativi.rvDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrvNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiValutativi.rvNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrvNoteUtenteNull()
            Me(Me.tableRequisitiValutativi.rvNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrvOrdineNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiValutativi.rvOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrvOrdineNull()
            Me(Me.tableRequisitiValutativi.rvOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrvTestoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiValutativi.rvTestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrvTestoNull()
            Me(Me.tableRequisitiValutativi.rvTestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrvTitoloNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiValutativi.rvTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrvTitoloNull()
            Me(Me.tableRequisitiValutativi.rvTitoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNormeParagrafi_RequisitiValutativiRows() As NormeParagrafi_RequisitiValutativiRow()
            If (Me.Table.ChildRelations("RequisitiValutativiNormeParagrafi_RequisitiValutativi") Is Nothing) Then
                Return New NormeParagrafi_RequisitiValutativiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RequisitiValutativiNormeParagrafi_RequisitiValutativi")),NormeParagrafi_RequisitiValutativiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCommiRows() As CommiRow()
            If (Me.Table.ChildRelations("RequisitiValutativiCommi") Is Nothing) Then
                Return New CommiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RequisitiValutativiCommi")),CommiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RisposteMultipleRow
        Inherits Global.System.Data.DataRow
        
        Private tableRisposteMultiple As RisposteMultipleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRisposteMultiple = CType(Me.Table,RisposteMultipleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableRisposteMultiple.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableRisposteMultiple.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emId() As Integer
            Get
                Return CType(Me(Me.tableRisposteMultiple.emIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRisposteMultiple.emIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evId() As Integer
            Get
                Return CType(Me(Me.tableRisposteMultiple.evIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRisposteMultiple.evIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRisposteMultiple.rmDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmDescrizione' in table 'RisposteMultiple' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisposteMultiple.rmDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmId() As Integer
            Get
                Return CType(Me(Me.tableRisposteMultiple.rmIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRisposteMultiple.rmIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRisposteMultiple.rmNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmNoteUtente' in table 'RisposteMultiple' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisposteMultiple.rmNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRisposteMultiple.rmOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmOrdine' in table 'RisposteMultiple' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisposteMultiple.rmOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRisposteMultiple.rmTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmTitolo' in table 'RisposteMultiple' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisposteMultiple.rmTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ElementiMultipliRowParent() As ElementiMultipliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ElementiMultipliRisposteMultiple")),ElementiMultipliRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ElementiMultipliRisposteMultiple"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrmDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableRisposteMultiple.rmDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrmDescrizioneNull()
            Me(Me.tableRisposteMultiple.rmDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrmNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableRisposteMultiple.rmNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrmNoteUtenteNull()
            Me(Me.tableRisposteMultiple.rmNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrmOrdineNull() As Boolean
            Return Me.IsNull(Me.tableRisposteMultiple.rmOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrmOrdineNull()
            Me(Me.tableRisposteMultiple.rmOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrmTitoloNull() As Boolean
            Return Me.IsNull(Me.tableRisposteMultiple.rmTitoloColumn)
        End Function
        
    End Class
    
End Class
