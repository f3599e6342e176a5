Option Strict Off
Option Explicit On


Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArCriticitaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempStrA() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempStrAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempStrA' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempStrAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempStrB() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempStrBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempStrB' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempStrBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempStrC() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempStrCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempStrC' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempStrCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempStrD() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempStrDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempStrD' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempStrDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcTempStrE() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcTempStrEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcTempStrE' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcTempStrEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcModelli() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcModelliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcModelli' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcModelliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcRid1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcRid1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcRid1' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcRid1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcRid1Imm() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcRid1ImmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcRid1Imm' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcRid1ImmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcRid2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcRid2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcRid2' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcRid2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcRid2Imm() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcRid2ImmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcRid2Imm' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcRid2ImmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcRid3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcRid3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcRid3' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcRid3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcRid3Imm() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcRid3ImmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcRid3Imm' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcRid3ImmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcPitt() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcPittColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcPitt' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcPittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcOperazioni() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcOperazioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcOperazioni' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcOperazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arcIstrPitt() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCriticita.arcIstrPittColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arcIstrPitt' in table 'ArCriticita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCriticita.arcIstrPittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClNull()
            Me(Me.tableArCriticita.arcClasseClColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcCommentiNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcCommentiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcCommentiNull()
            Me(Me.tableArCriticita.arcCommentiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcEvitabilitaAvNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcEvitabilitaAvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcEvitabilitaAvNull()
            Me(Me.tableArCriticita.arcEvitabilitaAvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcFrequenzaFrNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcFrequenzaFrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcFrequenzaFrNull()
            Me(Me.tableArCriticita.arcFrequenzaFrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcGravitaSeNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcGravitaSeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcGravitaSeNull()
            Me(Me.tableArCriticita.arcGravitaSeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcMisureSicurezzaNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcMisureSicurezzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcMisureSicurezzaNull()
            Me(Me.tableArCriticita.arcMisureSicurezzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcNoteNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcNoteNull()
            Me(Me.tableArCriticita.arcNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcNoteNumNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcNoteNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcNoteNumNull()
            Me(Me.tableArCriticita.arcNoteNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcOrdineNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcOrdineNull()
            Me(Me.tableArCriticita.arcOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcPericoloNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcPericoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcPericoloNull()
            Me(Me.tableArCriticita.arcPericoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcPerNoNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcPerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcPerNoNull()
            Me(Me.tableArCriticita.arcPerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcProbabilitaPrNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcProbabilitaPrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcProbabilitaPrNull()
            Me(Me.tableArCriticita.arcProbabilitaPrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcSerNoNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcSerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcSerNoNull()
            Me(Me.tableArCriticita.arcSerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcSicurezzaAdeguataNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcSicurezzaAdeguataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcSicurezzaAdeguataNull()
            Me(Me.tableArCriticita.arcSicurezzaAdeguataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomCodiceNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.comCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomCodiceNull()
            Me(Me.tableArCriticita.comCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcRischiResiduiNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcRischiResiduiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcRischiResiduiNull()
            Me(Me.tableArCriticita.arcRischiResiduiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcRischiResiduiCommentoNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcRischiResiduiCommentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcRischiResiduiCommentoNull()
            Me(Me.tableArCriticita.arcRischiResiduiCommentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClColoreInNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClColoreInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClColoreInNull()
            Me(Me.tableArCriticita.arcClasseClColoreInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClColoreOutNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClColoreOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClColoreOutNull()
            Me(Me.tableArCriticita.arcClasseClColoreOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClColorePlNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClColorePlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClColorePlNull()
            Me(Me.tableArCriticita.arcClasseClColorePlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClColoreSilNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClColoreSilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClColoreSilNull()
            Me(Me.tableArCriticita.arcClasseClColoreSilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClDescrizioneInNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClDescrizioneInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClDescrizioneInNull()
            Me(Me.tableArCriticita.arcClasseClDescrizioneInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClDescrizioneOutNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClDescrizioneOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClDescrizioneOutNull()
            Me(Me.tableArCriticita.arcClasseClDescrizioneOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClDescrizionePlNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClDescrizionePlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClDescrizionePlNull()
            Me(Me.tableArCriticita.arcClasseClDescrizionePlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClDescrizioneSilNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClDescrizioneSilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClDescrizioneSilNull()
            Me(Me.tableArCriticita.arcClasseClDescrizioneSilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClInNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClInNull()
            Me(Me.tableArCriticita.arcClasseClInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClOutNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClOutNull()
            Me(Me.tableArCriticita.arcClasseClOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClPlNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClPlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClPlNull()
            Me(Me.tableArCriticita.arcClasseClPlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcClasseClSilNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcClasseClSilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcClasseClSilNull()
            Me(Me.tableArCriticita.arcClasseClSilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcEvitabilitaAvInNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcEvitabilitaAvInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcEvitabilitaAvInNull()
            Me(Me.tableArCriticita.arcEvitabilitaAvInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcEvitabilitaAvOutNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcEvitabilitaAvOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcEvitabilitaAvOutNull()
            Me(Me.tableArCriticita.arcEvitabilitaAvOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcEvitabilitaAvPlNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcEvitabilitaAvPlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcEvitabilitaAvPlNull()
            Me(Me.tableArCriticita.arcEvitabilitaAvPlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcEvitabilitaAvSilNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcEvitabilitaAvSilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcEvitabilitaAvSilNull()
            Me(Me.tableArCriticita.arcEvitabilitaAvSilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcFasiDiVitaNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcFasiDiVitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcFasiDiVitaNull()
            Me(Me.tableArCriticita.arcFasiDiVitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcFrequenzaFrInNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcFrequenzaFrInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcFrequenzaFrInNull()
            Me(Me.tableArCriticita.arcFrequenzaFrInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcFrequenzaFrOutNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcFrequenzaFrOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcFrequenzaFrOutNull()
            Me(Me.tableArCriticita.arcFrequenzaFrOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcFrequenzaFrPlNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcFrequenzaFrPlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcFrequenzaFrPlNull()
            Me(Me.tableArCriticita.arcFrequenzaFrPlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcFrequenzaFrSilNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcFrequenzaFrSilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcFrequenzaFrSilNull()
            Me(Me.tableArCriticita.arcFrequenzaFrSilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcGravitaSeInNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcGravitaSeInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcGravitaSeInNull()
            Me(Me.tableArCriticita.arcGravitaSeInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcGravitaSeOutNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcGravitaSeOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcGravitaSeOutNull()
            Me(Me.tableArCriticita.arcGravitaSeOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcGravitaSePlNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcGravitaSePlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcGravitaSePlNull()
            Me(Me.tableArCriticita.arcGravitaSePlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcGravitaSeSilNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcGravitaSeSilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcGravitaSeSilNull()
            Me(Me.tableArCriticita.arcGravitaSeSilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcLocazionePericoloNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcLocazionePericoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcLocazionePericoloNull()
            Me(Me.tableArCriticita.arcLocazionePericoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcPersoneEsposteNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcPersoneEsposteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarcPersoneEsposteNull()
            Me(Me.tableArCriticita.arcPersoneEsposteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarcProbabilitaPrInNull() As Boolean
            Return Me.IsNull(Me.tableArCriticita.arcProbabilitaPrInColumn)
        End Function
        
    End Class
    
End Class
