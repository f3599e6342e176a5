Option Strict Off
Option Explicit On

Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArCriticitaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcPerNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcPerNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcPerNo' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcPerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcProbabilitaPr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcProbabilitaPrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcProbabilitaPr' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcProbabilitaPrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcSerNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcSerNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcSerNo' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcSerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcSicurezzaAdeguata() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcSicurezzaAdeguataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcSicurezzaAdeguata' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcSicurezzaAdeguataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.comCodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comCodice' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcRischiResidui() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcRischiResiduiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcRischiResidui' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcRischiResiduiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcRischiResiduiCommento() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcRischiResiduiCommentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcRischiResiduiCommento' in table 'ArCriticita' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcRischiResiduiCommentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClColoreIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClColoreInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClColoreIn' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClColoreInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClColoreOut() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClColoreOutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClColoreOut' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClColoreOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClColorePl() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClColorePlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClColorePl' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClColorePlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClColoreSil() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClColoreSilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClColoreSil' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClColoreSilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClDescrizioneIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClDescrizioneInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClDescrizioneIn' in table 'ArCriticita' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClDescrizioneInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClDescrizioneOut() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClDescrizioneOutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClDescrizioneOut' in table 'ArCriticita' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClDescrizioneOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClDescrizionePl() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClDescrizionePlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClDescrizionePl' in table 'ArCriticita' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClDescrizionePlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClDescrizioneSil() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClDescrizioneSilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClDescrizioneSil' in table 'ArCriticita' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClDescrizioneSilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClIn' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClOut' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClPl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClPlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClPl' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClPlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcClasseClSil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcClasseClSilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcClasseClSil' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcClasseClSilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcEvitabilitaAvIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcEvitabilitaAvInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcEvitabilitaAvIn' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcEvitabilitaAvInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcEvitabilitaAvOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcEvitabilitaAvOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcEvitabilitaAvOut' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcEvitabilitaAvOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcEvitabilitaAvPl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcEvitabilitaAvPlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcEvitabilitaAvPl' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcEvitabilitaAvPlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcEvitabilitaAvSil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcEvitabilitaAvSilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcEvitabilitaAvSil' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcEvitabilitaAvSilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcFasiDiVita() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcFasiDiVitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcFasiDiVita' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcFasiDiVitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcFrequenzaFrIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcFrequenzaFrInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcFrequenzaFrIn' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcFrequenzaFrInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcFrequenzaFrOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcFrequenzaFrOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcFrequenzaFrOut' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcFrequenzaFrOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcFrequenzaFrPl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcFrequenzaFrPlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcFrequenzaFrPl' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcFrequenzaFrPlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcFrequenzaFrSil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcFrequenzaFrSilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcFrequenzaFrSil' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcFrequenzaFrSilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcGravitaSeIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcGravitaSeInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcGravitaSeIn' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcGravitaSeInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcGravitaSeOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcGravitaSeOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcGravitaSeOut' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcGravitaSeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcGravitaSePl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcGravitaSePlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcGravitaSePl' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcGravitaSePlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcGravitaSeSil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcGravitaSeSilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcGravitaSeSil' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcGravitaSeSilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcLocazionePericolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcLocazionePericoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcLocazionePericolo' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcLocazionePericoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcPersoneEsposte() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcPersoneEsposteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcPersoneEsposte' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcPersoneEsposteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcProbabilitaPrIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcProbabilitaPrInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcProbabilitaPrIn' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcProbabilitaPrInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcProbabilitaPrOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcProbabilitaPrOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcProbabilitaPrOut' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcProbabilitaPrOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcProbabilitaPrPl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcProbabilitaPrPlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcProbabilitaPrPl' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcProbabilitaPrPlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcProbabilitaPrSil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcProbabilitaPrSilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcProbabilitaPrSil' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcProbabilitaPrSilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempIntA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempIntAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempIntA' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempIntAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempIntB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempIntBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempIntB' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempIntBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempIntC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempIntCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempIntC' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempIntCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempIntD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempIntDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempIntD' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempIntDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempIntE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempIntEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempIntE' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempIntEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
