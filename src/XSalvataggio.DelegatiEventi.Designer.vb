Partial Public Class XSalvataggio
    Inherits DataSet
    
    Public Delegate Sub ToDoRowChangeEventHandler(ByVal sender As Object, ByVal e As ToDoRowChangeEvent)
    
    Public Delegate Sub ArCriticitaRowChangeEventHandler(ByVal sender As Object, ByVal e As ArCriticitaRowChangeEvent)
    
    Public Delegate Sub PittogrammiRowChangeEventHandler(ByVal sender As Object, ByVal e As PittogrammiRowChangeEvent)
    
    Public Delegate Sub ModelliRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelliRowChangeEvent)
    
    Public Delegate Sub ArVAElementiRowChangeEventHandler(ByVal sender As Object, ByVal e As ArVAElementiRowChangeEvent)
    
    Public Delegate Sub OperazioniRowChangeEventHandler(ByVal sender As Object, ByVal e As OperazioniRowChangeEvent)
    
    Public Delegate Sub MisRischioRowChangeEventHandler(ByVal sender As Object, ByVal e As MisRischioRowChangeEvent)
    
    Public Delegate Sub GestioneZoneRowChangeEventHandler(ByVal sender As Object, ByVal e As GestioneZoneRowChangeEvent)
    
    Public Delegate Sub DirettiveRowChangeEventHandler(ByVal sender As Object, ByVal e As DirettiveRowChangeEvent)
    
    Public Delegate Sub ArCriticitaTipologiaRowChangeEventHandler(ByVal sender As Object, ByVal e As ArCriticitaTipologiaRowChangeEvent)
    
    Public Delegate Sub ArValutazioneRowChangeEventHandler(ByVal sender As Object, ByVal e As ArValutazioneRowChangeEvent)
    
    Public Delegate Sub FtRiepilogoRowChangeEventHandler(ByVal sender As Object, ByVal e As FtRiepilogoRowChangeEvent)
    
    Public Delegate Sub FtVariabiliRowChangeEventHandler(ByVal sender As Object, ByVal e As FtVariabiliRowChangeEvent)
    
    Public Delegate Sub FtValutazioneRowChangeEventHandler(ByVal sender As Object, ByVal e As FtValutazioneRowChangeEvent)
    
    Public Delegate Sub DisposizioniRowChangeEventHandler(ByVal sender As Object, ByVal e As DisposizioniRowChangeEvent)
    
    Public Delegate Sub ElementiCompilativiRowChangeEventHandler(ByVal sender As Object, ByVal e As ElementiCompilativiRowChangeEvent)
    
    Public Delegate Sub RevisioniRowChangeEventHandler(ByVal sender As Object, ByVal e As RevisioniRowChangeEvent)
    
    Public Delegate Sub NormeRowChangeEventHandler(ByVal sender As Object, ByVal e As NormeRowChangeEvent)
    
    Public Delegate Sub VariabiliRowChangeEventHandler(ByVal sender As Object, ByVal e As VariabiliRowChangeEvent)
    
    Public Delegate Sub DocumentiAllegatiRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentiAllegatiRowChangeEvent)
    
    Public Delegate Sub ArValutazioneAssistitaRowChangeEventHandler(ByVal sender As Object, ByVal e As ArValutazioneAssistitaRowChangeEvent)
    
    Public Delegate Sub ArImmaginiRowChangeEventHandler(ByVal sender As Object, ByVal e As ArImmaginiRowChangeEvent)
    
    Public Delegate Sub ArVariabiliRowChangeEventHandler(ByVal sender As Object, ByVal e As ArVariabiliRowChangeEvent)
    
    Public Delegate Sub ArVASequenzaRowChangeEventHandler(ByVal sender As Object, ByVal e As ArVASequenzaRowChangeEvent)
    
    Public Delegate Sub ArVARisposteRowChangeEventHandler(ByVal sender As Object, ByVal e As ArVARisposteRowChangeEvent)
    
    Public Delegate Sub CopertineRowChangeEventHandler(ByVal sender As Object, ByVal e As CopertineRowChangeEvent)
    
    Public Delegate Sub DatiModuloRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiModuloRowChangeEvent)
    
    Public Delegate Sub FasiVitaRowChangeEventHandler(ByVal sender As Object, ByVal e As FasiVitaRowChangeEvent)
    
    Public Delegate Sub ArRiepilogoRowChangeEventHandler(ByVal sender As Object, ByVal e As ArRiepilogoRowChangeEvent)
    
    Public Delegate Sub FtImmaginiRowChangeEventHandler(ByVal sender As Object, ByVal e As FtImmaginiRowChangeEvent)
    
    Public Delegate Sub FtAllegatiRowChangeEventHandler(ByVal sender As Object, ByVal e As FtAllegatiRowChangeEvent)
    
    Public Delegate Sub IntestazioniRowChangeEventHandler(ByVal sender As Object, ByVal e As IntestazioniRowChangeEvent)
    
    Partial Public Class ToDoRowChangeEvent
        Inherits EventArgs
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArCriticitaRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As ArCriticitaRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArCriticitaRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArCriticitaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GestioneZoneRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As GestioneZoneRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GestioneZoneRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GestioneZoneRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ModelliRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As ModelliRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ModelliRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ModelliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MisRischioRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As MisRischioRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MisRischioRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MisRischioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OperazioniRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As OperazioniRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OperazioniRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OperazioniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PittogrammiRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As PittogrammiRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PittogrammiRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PittogrammiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FasiVitaRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As FasiVitaRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FasiVitaRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FasiVitaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
