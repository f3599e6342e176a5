Option Strict Off
Option Explicit On

Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RevisioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableRevisioni As RevisioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrevVerificatoNull()
            Me(Me.tableRevisioni.revVerificatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NormeRow
        Inherits Global.System.Data.DataRow
        
        Private tableNorme As NormeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNorme = CType(Me.Table,NormeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norId() As Integer
            Get
                Return CType(Me(Me.tableNorme.norIdColumn),Integer)
            End Get
            Set
                Me(Me.tableNorme.norIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norOrdine' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norRiferimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norRiferimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norRiferimento' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norRiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property norTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableNorme.norTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'norTipo' in table 'Norme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNorme.norTipoColumn) = value
            End Set
        End Property
        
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
        Public Function IsnorOrdineNull() As Boolean
            Return Me.IsNull(Me.tableNorme.norOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnorOrdineNull()
            Me(Me.tableNorme.norOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnorRiferimentoNull() As Boolean
            Return Me.IsNull(Me.tableNorme.norRiferimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnorRiferimentoNull()
            Me(Me.tableNorme.norRiferimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnorTipoNull() As Boolean
            Return Me.IsNull(Me.tableNorme.norTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnorTipoNull()
            Me(Me.tableNorme.norTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnorTitoloNull() As Boolean
            Return Me.IsNull(Me.tableNorme.norTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnorTitoloNull()
            Me(Me.tableNorme.norTitoloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IntestazioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableIntestazioni As IntestazioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIntestazioni = CType(Me.Table,IntestazioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intAzienda() As String
            Get
                Try 
                    Return CType(Me(Me.tableIntestazioni.intAziendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intAzienda' in table 'Intestazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntestazioni.intAziendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intCodice() As String
            Get
                Return CType(Me(Me.tableIntestazioni.intCodiceColumn),String)
            End Get
            Set
                Me(Me.tableIntestazioni.intCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intData() As String
            Get
                Try 
                    Return CType(Me(Me.tableIntestazioni.intDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intData' in table 'Intestazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntestazioni.intDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intDocumentoNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableIntestazioni.intDocumentoNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDocumentoNumero' in table 'Intestazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntestazioni.intDocumentoNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intRevisioneNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableIntestazioni.intRevisioneNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intRevisioneNumero' in table 'Intestazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntestazioni.intRevisioneNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableIntestazioni.intFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intFile' in table 'Intestazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntestazioni.intFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intPercorso() As String
            Get
                Try 
                    Return CType(Me(Me.tableIntestazioni.intPercorsoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPercorso' in table 'Intestazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntestazioni.intPercorsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintAziendaNull() As Boolean
            Return Me.IsNull(Me.tableIntestazioni.intAziendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintAziendaNull()
            Me(Me.tableIntestazioni.intAziendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDataNull() As Boolean
            Return Me.IsNull(Me.tableIntestazioni.intDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDataNull()
            Me(Me.tableIntestazioni.intDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDocumentoNumeroNull() As Boolean
            Return Me.IsNull(Me.tableIntestazioni.intDocumentoNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDocumentoNumeroNull()
            Me(Me.tableIntestazioni.intDocumentoNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintRevisioneNumeroNull() As Boolean
            Return Me.IsNull(Me.tableIntestazioni.intRevisioneNumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintRevisioneNumeroNull()
            Me(Me.tableIntestazioni.intRevisioneNumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintFileNull() As Boolean
            Return Me.IsNull(Me.tableIntestazioni.intFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintFileNull()
            Me(Me.tableIntestazioni.intFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintPercorsoNull() As Boolean
            Return Me.IsNull(Me.tableIntestazioni.intPercorsoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintPercorsoNull()
            Me(Me.tableIntestazioni.intPercorsoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DirettiveRow
        Inherits Global.System.Data.DataRow
        
        Private tableDirettive As DirettiveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDirettive = CType(Me.Table,DirettiveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dirId() As Integer
            Get
                Return CType(Me(Me.tableDirettive.dirIdColumn),Integer)
            End Get
            Set
                Me(Me.tableDirettive.dirIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dirOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDirettive.dirOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dirOrdine' in table 'Direttive' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirettive.dirOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dirRiferimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirettive.dirRiferimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dirRiferimento' in table 'Direttive' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirettive.dirRiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dirTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirettive.dirTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dirTipo' in table 'Direttive' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirettive.dirTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dirTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirettive.dirTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dirTitolo' in table 'Direttive' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirettive.dirTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdirOrdineNull() As Boolean
            Return Me.IsNull(Me.tableDirettive.dirOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdirOrdineNull()
            Me(Me.tableDirettive.dirOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdirRiferimentoNull() As Boolean
            Return Me.IsNull(Me.tableDirettive.dirRiferimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdirRiferimentoNull()
            Me(Me.tableDirettive.dirRiferimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdirTipoNull() As Boolean
            Return Me.IsNull(Me.tableDirettive.dirTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdirTipoNull()
            Me(Me.tableDirettive.dirTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdirTitoloNull() As Boolean
            Return Me.IsNull(Me.tableDirettive.dirTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdirTitoloNull()
            Me(Me.tableDirettive.dirTitoloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DisposizioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableDisposizioni As DisposizioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDisposizioni = CType(Me.Table,DisposizioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disId() As Integer
            Get
                Return CType(Me(Me.tableDisposizioni.disIdColumn),Integer)
            End Get
            Set
                Me(Me.tableDisposizioni.disIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDisposizioni.disOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disOrdine' in table 'Disposizioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposizioni.disOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disRiferimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDisposizioni.disRiferimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disRiferimento' in table 'Disposizioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposizioni.disRiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDisposizioni.disTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disTipo' in table 'Disposizioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposizioni.disTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDisposizioni.disTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disTitolo' in table 'Disposizioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposizioni.disTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdisOrdineNull() As Boolean
            Return Me.IsNull(Me.tableDisposizioni.disOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdisOrdineNull()
            Me(Me.tableDisposizioni.disOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdisRiferimentoNull() As Boolean
            Return Me.IsNull(Me.tableDisposizioni.disRiferimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdisRiferimentoNull()
            Me(Me.tableDisposizioni.disRiferimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdisTipoNull() As Boolean
            Return Me.IsNull(Me.tableDisposizioni.disTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdisTipoNull()
            Me(Me.tableDisposizioni.disTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdisTitoloNull() As Boolean
            Return Me.IsNull(Me.tableDisposizioni.disTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdisTitoloNull()
            Me(Me.tableDisposizioni.disTitoloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArCriticitaTipologiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableArCriticitaTipologia As ArCriticitaTipologiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArCriticitaTipologia = CType(Me.Table,ArCriticitaTipologiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actTipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticitaTipologia.actTipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'actTipo' in table 'ArCriticitaTipologia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticitaTipologia.actTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableArCriticitaTipologia.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableArCriticitaTipologia.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactTipoNull() As Boolean
            Return Me.IsNull(Me.tableArCriticitaTipologia.actTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactTipoNull()
            Me(Me.tableArCriticitaTipologia.actTipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DocumentiAllegatiRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentiAllegati As DocumentiAllegatiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentiAllegati = CType(Me.Table,DocumentiAllegatiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalDescrizione' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalFile' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalId() As Integer
            Get
                Return CType(Me(Me.tableDocumentiAllegati.dalIdColumn),Integer)
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalNote' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalOrdine' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalPercorso() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalPercorsoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalPercorso' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalPercorsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalSupA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalSupAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalSupA' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalSupAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dalSupB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiAllegati.dalSupBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dalSupB' in table 'DocumentiAllegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiAllegati.dalSupBColumn) = value
            End Set
        End Property
    End Class
    
End Class
