Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentiAllegatiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalSupC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalSupCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalSupC' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalSupCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalSupD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalSupDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalSupD' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalSupDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalSupE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalSupEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalSupE' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalSupEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalDescrizioneNull()
            Me(Me.tableDocumentiAllegati.dalDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalFileNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalFileNull()
            Me(Me.tableDocumentiAllegati.dalFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalNoteNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalNoteNull()
            Me(Me.tableDocumentiAllegati.dalNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalOrdineNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalOrdineNull()
            Me(Me.tableDocumentiAllegati.dalOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalPercorsoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalPercorsoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalPercorsoNull()
            Me(Me.tableDocumentiAllegati.dalPercorsoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalSupANull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalSupAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalSupANull()
            Me(Me.tableDocumentiAllegati.dalSupAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalSupBNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalSupBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalSupBNull()
            Me(Me.tableDocumentiAllegati.dalSupBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalSupCNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalSupCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalSupCNull()
            Me(Me.tableDocumentiAllegati.dalSupCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalSupDNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalSupDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalSupDNull()
            Me(Me.tableDocumentiAllegati.dalSupDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdalSupENull() As Boolean
            Return Me.IsNull(Me.tableDocumentiAllegati.dalSupEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdalSupENull()
            Me(Me.tableDocumentiAllegati.dalSupEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ToDoRow
        Inherits Global.System.Data.DataRow
        
        Private tableToDo As ToDoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableToDo = CType(Me.Table,ToDoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlAssegnatoA() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlAssegnatoAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlAssegnatoA' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlAssegnatoAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlDataCompletamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlDataCompletamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlDataCompletamento' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlDataCompletamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlDataInserimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlDataInserimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlDataInserimento' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlDataInserimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlDescrizione' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlId() As Integer
            Get
                Return CType(Me(Me.tableToDo.tdlIdColumn),Integer)
            End Get
            Set
                Me(Me.tableToDo.tdlIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlInseritoDa() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlInseritoDaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlInseritoDa' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlInseritoDaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlNote' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlOrdine' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlStato() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlStatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlStato' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlStatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlSupA() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlSupAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlSupA' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlSupAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlSupB() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlSupBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlSupB' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlSupBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlSupC() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlSupCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlSupC' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlSupCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlSupD() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlSupDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlSupD' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlSupDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlSupE() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlSupEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlSupE' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlSupEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdlTipologia() As String
            Get
                Try 
                    Return CType(Me(Me.tableToDo.tdlTipologiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdlTipologia' in table 'ToDo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableToDo.tdlTipologiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlAssegnatoANull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlAssegnatoAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlAssegnatoANull()
            Me(Me.tableToDo.tdlAssegnatoAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlDataCompletamentoNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlDataCompletamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlDataCompletamentoNull()
            Me(Me.tableToDo.tdlDataCompletamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlDataInserimentoNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlDataInserimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlDataInserimentoNull()
            Me(Me.tableToDo.tdlDataInserimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlDescrizioneNull()
            Me(Me.tableToDo.tdlDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlInseritoDaNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlInseritoDaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlInseritoDaNull()
            Me(Me.tableToDo.tdlInseritoDaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlNoteNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlNoteNull()
            Me(Me.tableToDo.tdlNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlOrdineNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlOrdineNull()
            Me(Me.tableToDo.tdlOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlStatoNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlStatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlStatoNull()
            Me(Me.tableToDo.tdlStatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlSupANull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlSupAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlSupANull()
            Me(Me.tableToDo.tdlSupAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlSupBNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlSupBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlSupBNull()
            Me(Me.tableToDo.tdlSupBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlSupCNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlSupCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlSupCNull()
            Me(Me.tableToDo.tdlSupCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlSupDNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlSupDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlSupDNull()
            Me(Me.tableToDo.tdlSupDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlSupENull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlSupEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlSupENull()
            Me(Me.tableToDo.tdlSupEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdlTipologiaNull() As Boolean
            Return Me.IsNull(Me.tableToDo.tdlTipologiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdlTipologiaNull()
            Me(Me.tableToDo.tdlTipologiaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArCriticitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableArCriticita As ArCriticitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArCriticita = CType(Me.Table,ArCriticitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseCl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseCl' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcCommenti() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcCommentiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcCommenti' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcCommentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcEvitabilitaAv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcEvitabilitaAvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcEvitabilitaAv' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcEvitabilitaAvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcFrequenzaFr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcFrequenzaFrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcFrequenzaFr' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcFrequenzaFrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcGravitaSe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcGravitaSeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcGravitaSe' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcGravitaSeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcId() As Integer
            Get
                Return CType(Me(Me.tableArCriticita.arcIdColumn),Integer)
            End Get
            Set
                Me(Me.tableArCriticita.arcIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcMisureSicurezza() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcMisureSicurezzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcMisureSicurezza' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcMisureSicurezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcNote' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcNoteNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcNoteNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcNoteNum' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcNoteNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcOrdine' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcPericolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcPericoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcPericolo' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcPericoloColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
