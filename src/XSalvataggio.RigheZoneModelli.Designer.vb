Option Strict Off
Option Explicit On

Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArCriticitaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcProbabilitaPrInNull()
            Me(Me.tableArCriticita.arcProbabilitaPrInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcProbabilitaPrOutNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcProbabilitaPrOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcProbabilitaPrOutNull()
            Me(Me.tableArCriticita.arcProbabilitaPrOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcProbabilitaPrPlNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcProbabilitaPrPlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcProbabilitaPrPlNull()
            Me(Me.tableArCriticita.arcProbabilitaPrPlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcProbabilitaPrSilNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcProbabilitaPrSilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcProbabilitaPrSilNull()
            Me(Me.tableArCriticita.arcProbabilitaPrSilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempIntANull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempIntAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempIntANull()
            Me(Me.tableArCriticita.arcTempIntAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempIntBNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempIntBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempIntBNull()
            Me(Me.tableArCriticita.arcTempIntBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempIntCNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempIntCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempIntCNull()
            Me(Me.tableArCriticita.arcTempIntCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempIntDNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempIntDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempIntDNull()
            Me(Me.tableArCriticita.arcTempIntDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempIntENull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempIntEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempIntENull()
            Me(Me.tableArCriticita.arcTempIntEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempStrANull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempStrAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempStrANull()
            Me(Me.tableArCriticita.arcTempStrAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempStrBNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempStrBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempStrBNull()
            Me(Me.tableArCriticita.arcTempStrBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempStrCNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempStrCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempStrCNull()
            Me(Me.tableArCriticita.arcTempStrCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempStrDNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempStrDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempStrDNull()
            Me(Me.tableArCriticita.arcTempStrDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcTempStrENull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcTempStrEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcTempStrENull()
            Me(Me.tableArCriticita.arcTempStrEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcModelliNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcModelliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcModelliNull()
            Me(Me.tableArCriticita.arcModelliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcRid1Null() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcRid1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcRid1Null()
            Me(Me.tableArCriticita.arcRid1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcRid1ImmNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcRid1ImmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcRid1ImmNull()
            Me(Me.tableArCriticita.arcRid1ImmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcRid2Null() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcRid2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcRid2Null()
            Me(Me.tableArCriticita.arcRid2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcRid2ImmNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcRid2ImmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcRid2ImmNull()
            Me(Me.tableArCriticita.arcRid2ImmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcRid3Null() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcRid3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcRid3Null()
            Me(Me.tableArCriticita.arcRid3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcRid3ImmNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcRid3ImmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcRid3ImmNull()
            Me(Me.tableArCriticita.arcRid3ImmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcPittNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcPittColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcPittNull()
            Me(Me.tableArCriticita.arcPittColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcOperazioniNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcOperazioniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcOperazioniNull()
            Me(Me.tableArCriticita.arcOperazioniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcIstrPittNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcIstrPittColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcIstrPittNull()
            Me(Me.tableArCriticita.arcIstrPittColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GestioneZoneRow
        Inherits Global.System.Data.DataRow
        
        Private tableGestioneZone As GestioneZoneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGestioneZone = CType(Me.Table,GestioneZoneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gzCodice() As String
            Get
                Try 
                    Return CType(Me(Me.tableGestioneZone.gzCodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gzCodice' in table 'GestioneZone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestioneZone.gzCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gzDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableGestioneZone.gzDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gzDescrizione' in table 'GestioneZone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestioneZone.gzDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gzId() As Integer
            Get
                Return CType(Me(Me.tableGestioneZone.gzIdColumn),Integer)
            End Get
            Set
                Me(Me.tableGestioneZone.gzIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gzNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableGestioneZone.gzNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gzNoteUtente' in table 'GestioneZone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestioneZone.gzNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gzOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGestioneZone.gzOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gzOrdine' in table 'GestioneZone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestioneZone.gzOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgzCodiceNull() As Boolean
            Return Me.IsNull(Me.tableGestioneZone.gzCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgzCodiceNull()
            Me(Me.tableGestioneZone.gzCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgzDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableGestioneZone.gzDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgzDescrizioneNull()
            Me(Me.tableGestioneZone.gzDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgzNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableGestioneZone.gzNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgzNoteUtenteNull()
            Me(Me.tableGestioneZone.gzNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgzOrdineNull() As Boolean
            Return Me.IsNull(Me.tableGestioneZone.gzOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgzOrdineNull()
            Me(Me.tableGestioneZone.gzOrdineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ModelliRow
        Inherits Global.System.Data.DataRow
        
        Private tableModelli As ModelliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableModelli = CType(Me.Table,ModelliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property moCodice() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelli.moCodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moCodice' in table 'Modelli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelli.moCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property moDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelli.moDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moDescrizione' in table 'Modelli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelli.moDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property moId() As Integer
            Get
                Return CType(Me(Me.tableModelli.moIdColumn),Integer)
            End Get
            Set
                Me(Me.tableModelli.moIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property moNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelli.moNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moNoteUtente' in table 'Modelli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelli.moNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property moOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableModelli.moOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moOrdine' in table 'Modelli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelli.moOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmoCodiceNull() As Boolean
            Return Me.IsNull(Me.tableModelli.moCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmoCodiceNull()
            Me(Me.tableModelli.moCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmoDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableModelli.moDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmoDescrizioneNull()
            Me(Me.tableModelli.moDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmoNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableModelli.moNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmoNoteUtenteNull()
            Me(Me.tableModelli.moNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmoOrdineNull() As Boolean
            Return Me.IsNull(Me.tableModelli.moOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmoOrdineNull()
            Me(Me.tableModelli.moOrdineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MisRischioRow
        Inherits Global.System.Data.DataRow
        
        Private tableMisRischio As MisRischioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMisRischio = CType(Me.Table,MisRischioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrTipologia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMisRischio.mrTipologiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrTipologia' in table 'MisRischio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisRischio.mrTipologiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableMisRischio.mrLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrLink' in table 'MisRischio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisRischio.mrLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrId() As Integer
            Get
                Return CType(Me(Me.tableMisRischio.mrIdColumn),Integer)
            End Get
            Set
                Me(Me.tableMisRischio.mrIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableMisRischio.mrNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrNoteUtente' in table 'MisRischio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisRischio.mrNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMisRischio.mrOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrOrdine' in table 'MisRischio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisRischio.mrOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrTipologiaNull() As Boolean
            Return Me.IsNull(Me.tableMisRischio.mrTipologiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrTipologiaNull()
            Me(Me.tableMisRischio.mrTipologiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrLinkNull() As Boolean
            Return Me.IsNull(Me.tableMisRischio.mrLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrLinkNull()
            Me(Me.tableMisRischio.mrLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableMisRischio.mrNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrNoteUtenteNull()
            Me(Me.tableMisRischio.mrNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrOrdineNull() As Boolean
            Return Me.IsNull(Me.tableMisRischio.mrOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrOrdineNull()
            Me(Me.tableMisRischio.mrOrdineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OperazioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableOperazioni As OperazioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOperazioni = CType(Me.Table,OperazioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperazioni.opDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opDescrizione' in table 'Operazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperazioni.opDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opId() As Integer
            Get
                Return CType(Me(Me.tableOperazioni.opIdColumn),Integer)
            End Get
            Set
                Me(Me.tableOperazioni.opIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperazioni.opNoteUtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opNoteUtente' in table 'Operazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperazioni.opNoteUtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOperazioni.opOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opOrdine' in table 'Operazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperazioni.opOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableOperazioni.opDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopDescrizioneNull()
            Me(Me.tableOperazioni.opDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableOperazioni.opNoteUtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopNoteUtenteNull()
            Me(Me.tableOperazioni.opNoteUtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopOrdineNull() As Boolean
            Return Me.IsNull(Me.tableOperazioni.opOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopOrdineNull()
            Me(Me.tableOperazioni.opOrdineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PittogrammiRow
        Inherits Global.System.Data.DataRow
        
        Private tablePittogrammi As PittogrammiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePittogrammi = CType(Me.Table,PittogrammiDataTable)
        End Sub
        
    End Class
    
End Class
