Option Strict Off
Option Explicit On

Partial Public Class XLookUp
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub StatoRowChangeEventHandler(ByVal sender As Object, ByVal e As StatoRowChangeEvent)
    
    Public Delegate Sub RisultatoRowChangeEventHandler(ByVal sender As Object, ByVal e As RisultatoRowChangeEvent)
    
    Public Delegate Sub ValutazioneAssistitaSequenzaRowChangeEventHandler(ByVal sender As Object, ByVal e As ValutazioneAssistitaSequenzaRowChangeEvent)
    
    Public Delegate Sub VAElementiMultipliRowChangeEventHandler(ByVal sender As Object, ByVal e As VAElementiMultipliRowChangeEvent)
    
    Public Delegate Sub VARisposteMultipleRowChangeEventHandler(ByVal sender As Object, ByVal e As VARisposteMultipleRowChangeEvent)
    
    Public Delegate Sub PericoliRowChangeEventHandler(ByVal sender As Object, ByVal e As PericoliRowChangeEvent)
    
    Public Delegate Sub GravitaRowChangeEventHandler(ByVal sender As Object, ByVal e As GravitaRowChangeEvent)
    
    Public Delegate Sub FrequenzaRowChangeEventHandler(ByVal sender As Object, ByVal e As FrequenzaRowChangeEvent)
    
    Public Delegate Sub ProbabilitaRowChangeEventHandler(ByVal sender As Object, ByVal e As ProbabilitaRowChangeEvent)
    
    Public Delegate Sub EvitabilitaRowChangeEventHandler(ByVal sender As Object, ByVal e As EvitabilitaRowChangeEvent)
    
    Public Delegate Sub TipologiaCriticitaRowChangeEventHandler(ByVal sender As Object, ByVal e As TipologiaCriticitaRowChangeEvent)
    
    Public Delegate Sub OperazioniRowChangeEventHandler(ByVal sender As Object, ByVal e As OperazioniRowChangeEvent)
    
    Partial Public Class GravitaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgraDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableGravita.graDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgraDescrizioneNull()
            Me(Me.tableGravita.graDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FrequenzaRow
        Inherits Global.System.Data.DataRow
        
        Private tableFrequenza As FrequenzaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFrequenza = CType(Me.Table,FrequenzaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property freCodice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFrequenza.freCodiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freCodice' in table 'Frequenza' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrequenza.freCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property freDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrequenza.freDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freDescrizione' in table 'Frequenza' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrequenza.freDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfreCodiceNull() As Boolean
            Return Me.IsNull(Me.tableFrequenza.freCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfreCodiceNull()
            Me(Me.tableFrequenza.freCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfreDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableFrequenza.freDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfreDescrizioneNull()
            Me(Me.tableFrequenza.freDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProbabilitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableProbabilita As ProbabilitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProbabilita = CType(Me.Table,ProbabilitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proCodice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProbabilita.proCodiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proCodice' in table 'Probabilita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProbabilita.proCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableProbabilita.proDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proDescrizione' in table 'Probabilita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProbabilita.proDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsproCodiceNull() As Boolean
            Return Me.IsNull(Me.tableProbabilita.proCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetproCodiceNull()
            Me(Me.tableProbabilita.proCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsproDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableProbabilita.proDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetproDescrizioneNull()
            Me(Me.tableProbabilita.proDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EvitabilitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableEvitabilita As EvitabilitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEvitabilita = CType(Me.Table,EvitabilitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eviCodice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEvitabilita.eviCodiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eviCodice' in table 'Evitabilita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvitabilita.eviCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eviDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableEvitabilita.eviDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eviDescrizione' in table 'Evitabilita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvitabilita.eviDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseviCodiceNull() As Boolean
            Return Me.IsNull(Me.tableEvitabilita.eviCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteviCodiceNull()
            Me(Me.tableEvitabilita.eviCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseviDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableEvitabilita.eviDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteviDescrizioneNull()
            Me(Me.tableEvitabilita.eviDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TipologiaCriticitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipologiaCriticita As TipologiaCriticitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipologiaCriticita = CType(Me.Table,TipologiaCriticitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipCodice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipologiaCriticita.tipCodiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipCodice' in table 'TipologiaCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipologiaCriticita.tipCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipologiaCriticita.tipDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipDescrizione' in table 'TipologiaCriticita' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTipologiaCriticita.tipDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipCodiceNull() As Boolean
            Return Me.IsNull(Me.tableTipologiaCriticita.tipCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipCodiceNull()
            Me(Me.tableTipologiaCriticita.tipCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableTipologiaCriticita.tipDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipDescrizioneNull()
            Me(Me.tableTipologiaCriticita.tipDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OperazioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableOperazioni As OperazioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOperazioni = CType(Me.Table,OperazioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOperazioni.opIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opId' in table 'Operazioni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperazioni.opIdColumn) = value
            End Set
        End Property
        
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
        Public Function IsopIdNull() As Boolean
            Return Me.IsNull(Me.tableOperazioni.opIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopIdNull()
            Me(Me.tableOperazioni.opIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableOperazioni.opDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopDescrizioneNull()
            Me(Me.tableOperazioni.opDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StatoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StatoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StatoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RisultatoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RisultatoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RisultatoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RisultatoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ValutazioneAssistitaSequenzaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ValutazioneAssistitaSequenzaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ValutazioneAssistitaSequenzaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ValutazioneAssistitaSequenzaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VAElementiMultipliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VAElementiMultipliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VAElementiMultipliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VAElementiMultipliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VARisposteMultipleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VARisposteMultipleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VARisposteMultipleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VARisposteMultipleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PericoliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PericoliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PericoliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PericoliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GravitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GravitaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GravitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GravitaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FrequenzaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FrequenzaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FrequenzaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FrequenzaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProbabilitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProbabilitaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProbabilitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProbabilitaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EvitabilitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EvitabilitaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EvitabilitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EvitabilitaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TipologiaCriticitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TipologiaCriticitaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TipologiaCriticitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TipologiaCriticitaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OperazioniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OperazioniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OperazioniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OperazioniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
