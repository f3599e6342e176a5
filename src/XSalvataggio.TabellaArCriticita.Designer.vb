Option Strict Off
Option Explicit On

Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArCriticitaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempIntDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempIntD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempIntEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempIntE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempStrAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempStrA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempStrBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempStrB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempStrCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempStrC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempStrDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempStrD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempStrEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempStrE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcModelliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcModelli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcRid1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcRid1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcRid1ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcRid1Imm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcRid2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcRid2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcRid2ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcRid2Imm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcRid3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcRid3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcRid3ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcRid3Imm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcPittColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcPitt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcOperazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcOperazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcIstrPittColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcIstrPitt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArCriticitaRow
            Get
                Return CType(Me.Rows(index),ArCriticitaRow)
            End Get
        End Property
        
        Public Event ArCriticitaRowChanging As ArCriticitaRowChangeEventHandler
        
        Public Event ArCriticitaRowChanged As ArCriticitaRowChangeEventHandler
        
        Public Event ArCriticitaRowDeleting As ArCriticitaRowChangeEventHandler
        
        Public Event ArCriticitaRowDeleted As ArCriticitaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArCriticitaRow(ByVal row As ArCriticitaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArCriticitaRow( _
                    ByVal arcClasseCl As Integer,  _
                    ByVal arcCommenti As String,  _
                    ByVal arcEvitabilitaAv As Integer,  _
                    ByVal arcFrequenzaFr As Integer,  _
                    ByVal arcGravitaSe As Integer,  _
                    ByVal arcMisureSicurezza As String,  _
                    ByVal arcNote As String,  _
                    ByVal arcNoteNum As Integer,  _
                    ByVal arcOrdine As Integer,  _
                    ByVal arcPericolo As String,  _
                    ByVal arcPerNo As Integer,  _
                    ByVal arcProbabilitaPr As Integer,  _
                    ByVal arcSerNo As Integer,  _
                    ByVal arcSicurezzaAdeguata As String,  _
                    ByVal comCodice As String,  _
                    ByVal arcRischiResidui As String,  _
                    ByVal arcRischiResiduiCommento As String,  _
                    ByVal arcClasseClColoreIn As String,  _
                    ByVal arcClasseClColoreOut As String,  _
                    ByVal arcClasseClColorePl As String,  _
                    ByVal arcClasseClColoreSil As String,  _
                    ByVal arcClasseClDescrizioneIn As String,  _
                    ByVal arcClasseClDescrizioneOut As String,  _
                    ByVal arcClasseClDescrizionePl As String,  _
                    ByVal arcClasseClDescrizioneSil As String,  _
                    ByVal arcClasseClIn As Integer,  _
                    ByVal arcClasseClOut As Integer,  _
                    ByVal arcClasseClPl As Integer,  _
                    ByVal arcClasseClSil As Integer,  _
                    ByVal arcEvitabilitaAvIn As Integer,  _
                    ByVal arcEvitabilitaAvOut As Integer,  _
                    ByVal arcEvitabilitaAvPl As Integer,  _
                    ByVal arcEvitabilitaAvSil As Integer,  _
                    ByVal arcFasiDiVita As String,  _
                    ByVal arcFrequenzaFrIn As Integer,  _
                    ByVal arcFrequenzaFrOut As Integer,  _
                    ByVal arcFrequenzaFrPl As Integer,  _
                    ByVal arcFrequenzaFrSil As Integer,  _
                    ByVal arcGravitaSeIn As Integer,  _
                    ByVal arcGravitaSeOut As Integer,  _
                    ByVal arcGravitaSePl As Integer,  _
                    ByVal arcGravitaSeSil As Integer,  _
                    ByVal arcLocazionePericolo As String,  _
                    ByVal arcPersoneEsposte As String,  _
                    ByVal arcProbabilitaPrIn As Integer,  _
                    ByVal arcProbabilitaPrOut As Integer,  _
                    ByVal arcProbabilitaPrPl As Integer,  _
                    ByVal arcProbabilitaPrSil As Integer,  _
                    ByVal arcTempIntA As Integer,  _
                    ByVal arcTempIntB As Integer,  _
                    ByVal arcTempIntC As Integer,  _
                    ByVal arcTempIntD As Integer,  _
                    ByVal arcTempIntE As Integer,  _
                    ByVal arcTempStrA As String,  _
                    ByVal arcTempStrB As String,  _
                    ByVal arcTempStrC As String,  _
                    ByVal arcTempStrD As String,  _
                    ByVal arcTempStrE As String,  _
                    ByVal arcModelli As String,  _
                    ByVal arcRid1 As String,  _
                    ByVal arcRid1Imm As String,  _
                    ByVal arcRid2 As String,  _
                    ByVal arcRid2Imm As String,  _
                    ByVal arcRid3 As String,  _
                    ByVal arcRid3Imm As String,  _
                    ByVal arcPitt As String,  _
                    ByVal arcOperazioni As String,  _
                    ByVal arcIstrPitt As String) As ArCriticitaRow
            Dim rowArCriticitaRow As ArCriticitaRow = CType(Me.NewRow,ArCriticitaRow)
            Dim columnValuesArray() As Object = New Object() {arcClasseCl, arcCommenti, arcEvitabilitaAv, arcFrequenzaFr, arcGravitaSe, Nothing, arcMisureSicurezza, arcNote, arcNoteNum, arcOrdine, arcPericolo, arcPerNo, arcProbabilitaPr, arcSerNo, arcSicurezzaAdeguata, comCodice, arcRischiResidui, arcRischiResiduiCommento, arcClasseClColoreIn, arcClasseClColoreOut, arcClasseClColorePl, arcClasseClColoreSil, arcClasseClDescrizioneIn, arcClasseClDescrizioneOut, arcClasseClDescrizionePl, arcClasseClDescrizioneSil, arcClasseClIn, arcClasseClOut, arcClasseClPl, arcClasseClSil, arcEvitabilitaAvIn, arcEvitabilitaAvOut, arcEvitabilitaAvPl, arcEvitabilitaAvSil, arcFasiDiVita, arcFrequenzaFrIn, arcFrequenzaFrOut, arcFrequenzaFrPl, arcFrequenzaFrSil, arcGravitaSeIn, arcGravitaSeOut, arcGravitaSePl, arcGravitaSeSil, arcLocazionePericolo, arcPersoneEsposte, arcProbabilitaPrIn, arcProbabilitaPrOut, arcProbabilitaPrPl, arcProbabilitaPrSil, arcTempIntA, arcTempIntB, arcTempIntC, arcTempIntD, arcTempIntE, arcTempStrA, arcTempStrB, arcTempStrC, arcTempStrD, arcTempStrE, arcModelli, arcRid1, arcRid1Imm, arcRid2, arcRid2Imm, arcRid3, arcRid3Imm, arcPitt, arcOperazioni, arcIstrPitt}
            rowArCriticitaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArCriticitaRow)
            Return rowArCriticitaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByarcId(ByVal arcId As Integer) As ArCriticitaRow
            Return CType(Me.Rows.Find(New Object() {arcId}),ArCriticitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArCriticitaDataTable = CType(MyBase.Clone,ArCriticitaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArCriticitaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnarcClasseCl = MyBase.Columns("arcClasseCl")
            Me.columnarcCommenti = MyBase.Columns("arcCommenti")
            Me.columnarcEvitabilitaAv = MyBase.Columns("arcEvitabilitaAv")
            Me.columnarcFrequenzaFr = MyBase.Columns("arcFrequenzaFr")
            Me.columnarcGravitaSe = MyBase.Columns("arcGravitaSe")
            Me.columnarcId = MyBase.Columns("arcId")
            Me.columnarcMisureSicurezza = MyBase.Columns("arcMisureSicurezza")
            Me.columnarcNote = MyBase.Columns("arcNote")
            Me.columnarcNoteNum = MyBase.Columns("arcNoteNum")
            Me.columnarcOrdine = MyBase.Columns("arcOrdine")
            Me.columnarcPericolo = MyBase.Columns("arcPericolo")
            Me.columnarcPerNo = MyBase.Columns("arcPerNo")
            Me.columnarcProbabilitaPr = MyBase.Columns("arcProbabilitaPr")
            Me.columnarcSerNo = MyBase.Columns("arcSerNo")
            Me.columnarcSicurezzaAdeguata = MyBase.Columns("arcSicurezzaAdeguata")
            Me.columncomCodice = MyBase.Columns("comCodice")
            Me.columnarcRischiResidui = MyBase.Columns("arcRischiResidui")
            Me.columnarcRischiResiduiCommento = MyBase.Columns("arcRischiResiduiCommento")
            Me.columnarcClasseClColoreIn = MyBase.Columns("arcClasseClColoreIn")
            Me.columnarcClasseClColoreOut = MyBase.Columns("arcClasseClColoreOut")
            Me.columnarcClasseClColorePl = MyBase.Columns("arcClasseClColorePl")
            Me.columnarcClasseClColoreSil = MyBase.Columns("arcClasseClColoreSil")
            Me.columnarcClasseClDescrizioneIn = MyBase.Columns("arcClasseClDescrizioneIn")
            Me.columnarcClasseClDescrizioneOut = MyBase.Columns("arcClasseClDescrizioneOut")
            Me.columnarcClasseClDescrizionePl = MyBase.Columns("arcClasseClDescrizionePl")
            Me.columnarcClasseClDescrizioneSil = MyBase.Columns("arcClasseClDescrizioneSil")
            Me.columnarcClasseClIn = MyBase.Columns("arcClasseClIn")
            Me.columnarcClasseClOut = MyBase.Columns("arcClasseClOut")
            Me.columnarcClasseClPl = MyBase.Columns("arcClasseClPl")
            Me.columnarcClasseClSil = MyBase.Columns("arcClasseClSil")
            Me.columnarcEvitabilitaAvIn = MyBase.Columns("arcEvitabilitaAvIn")
            Me.columnarcEvitabilitaAvOut = MyBase.Columns("arcEvitabilitaAvOut")
            Me.columnarcEvitabilitaAvPl = MyBase.Columns("arcEvitabilitaAvPl")
            Me.columnarcEvitabilitaAvSil = MyBase.Columns("arcEvitabilitaAvSil")
            Me.columnarcFasiDiVita = MyBase.Columns("arcFasiDiVita")
            Me.columnarcFrequenzaFrIn = MyBase.Columns("arcFrequenzaFrIn")
            Me.columnarcFrequenzaFrOut = MyBase.Columns("arcFrequenzaFrOut")
            Me.columnarcFrequenzaFrPl = MyBase.Columns("arcFrequenzaFrPl")
            Me.columnarcFrequenzaFrSil = MyBase.Columns("arcFrequenzaFrSil")
            Me.columnarcGravitaSeIn = MyBase.Columns("arcGravitaSeIn")
            Me.columnarcGravitaSeOut = MyBase.Columns("arcGravitaSeOut")
            Me.columnarcGravitaSePl = MyBase.Columns("arcGravitaSePl")
            Me.columnarcGravitaSeSil = MyBase.Columns("arcGravitaSeSil")
            Me.columnarcLocazionePericolo = MyBase.Columns("arcLocazionePericolo")
            Me.columnarcPersoneEsposte = MyBase.Columns("arcPersoneEsposte")
            Me.columnarcProbabilitaPrIn = MyBase.Columns("arcProbabilitaPrIn")
            Me.columnarcProbabilitaPrOut = MyBase.Columns("arcProbabilitaPrOut")
            Me.columnarcProbabilitaPrPl = MyBase.Columns("arcProbabilitaPrPl")
            Me.columnarcProbabilitaPrSil = MyBase.Columns("arcProbabilitaPrSil")
            Me.columnarcTempIntA = MyBase.Columns("arcTempIntA")
            Me.columnarcTempIntB = MyBase.Columns("arcTempIntB")
            Me.columnarcTempIntC = MyBase.Columns("arcTempIntC")
            Me.columnarcTempIntD = MyBase.Columns("arcTempIntD")
            Me.columnarcTempIntE = MyBase.Columns("arcTempIntE")
            Me.columnarcTempStrA = MyBase.Columns("arcTempStrA")
            Me.columnarcTempStrB = MyBase.Columns("arcTempStrB")
            Me.columnarcTempStrC = MyBase.Columns("arcTempStrC")
            Me.columnarcTempStrD = MyBase.Columns("arcTempStrD")
            Me.columnarcTempStrE = MyBase.Columns("arcTempStrE")
            Me.columnarcModelli = MyBase.Columns("arcModelli")
            Me.columnarcRid1 = MyBase.Columns("arcRid1")
            Me.columnarcRid1Imm = MyBase.Columns("arcRid1Imm")
            Me.columnarcRid2 = MyBase.Columns("arcRid2")
            Me.columnarcRid2Imm = MyBase.Columns("arcRid2Imm")
            Me.columnarcRid3 = MyBase.Columns("arcRid3")
            Me.columnarcRid3Imm = MyBase.Columns("arcRid3Imm")
            Me.columnarcPitt = MyBase.Columns("arcPitt")
            Me.columnarcOperazioni = MyBase.Columns("arcOperazioni")
            Me.columnarcIstrPitt = MyBase.Columns("arcIstrPitt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnarcClasseCl = New Global.System.Data.DataColumn("arcClasseCl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseCl)
            Me.columnarcCommenti = New Global.System.Data.DataColumn("arcCommenti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcCommenti)
            Me.columnarcEvitabilitaAv = New Global.System.Data.DataColumn("arcEvitabilitaAv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcEvitabilitaAv)
            Me.columnarcFrequenzaFr = New Global.System.Data.DataColumn("arcFrequenzaFr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcFrequenzaFr)
            Me.columnarcGravitaSe = New Global.System.Data.DataColumn("arcGravitaSe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcGravitaSe)
            Me.columnarcId = New Global.System.Data.DataColumn("arcId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcId)
            Me.columnarcMisureSicurezza = New Global.System.Data.DataColumn("arcMisureSicurezza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcMisureSicurezza)
            Me.columnarcNote = New Global.System.Data.DataColumn("arcNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcNote)
            Me.columnarcNoteNum = New Global.System.Data.DataColumn("arcNoteNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcNoteNum)
            Me.columnarcOrdine = New Global.System.Data.DataColumn("arcOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcOrdine)
            Me.columnarcPericolo = New Global.System.Data.DataColumn("arcPericolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcPericolo)
            Me.columnarcPerNo = New Global.System.Data.DataColumn("arcPerNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcPerNo)
            Me.columnarcProbabilitaPr = New Global.System.Data.DataColumn("arcProbabilitaPr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcProbabilitaPr)
            Me.columnarcSerNo = New Global.System.Data.DataColumn("arcSerNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcSerNo)
            Me.columnarcSicurezzaAdeguata = New Global.System.Data.DataColumn("arcSicurezzaAdeguata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcSicurezzaAdeguata)
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.columnarcRischiResidui = New Global.System.Data.DataColumn("arcRischiResidui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcRischiResidui)
            Me.columnarcRischiResiduiCommento = New Global.System.Data.DataColumn("arcRischiResiduiCommento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcRischiResiduiCommento)
            Me.columnarcClasseClColoreIn = New Global.System.Data.DataColumn("arcClasseClColoreIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClColoreIn)
            Me.columnarcClasseClColoreOut = New Global.System.Data.DataColumn("arcClasseClColoreOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClColoreOut)
            Me.columnarcClasseClColorePl = New Global.System.Data.DataColumn("arcClasseClColorePl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClColorePl)
            Me.columnarcClasseClColoreSil = New Global.System.Data.DataColumn("arcClasseClColoreSil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClColoreSil)
            Me.columnarcClasseClDescrizioneIn = New Global.System.Data.DataColumn("arcClasseClDescrizioneIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClDescrizioneIn)
            Me.columnarcClasseClDescrizioneOut = New Global.System.Data.DataColumn("arcClasseClDescrizioneOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClDescrizioneOut)
            Me.columnarcClasseClDescrizionePl = New Global.System.Data.DataColumn("arcClasseClDescrizionePl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClDescrizionePl)
            Me.columnarcClasseClDescrizioneSil = New Global.System.Data.DataColumn("arcClasseClDescrizioneSil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClDescrizioneSil)
            Me.columnarcClasseClIn = New Global.System.Data.DataColumn("arcClasseClIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClIn)
            Me.columnarcClasseClOut = New Global.System.Data.DataColumn("arcClasseClOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClOut)
            Me.columnarcClasseClPl = New Global.System.Data.DataColumn("arcClasseClPl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClPl)
            Me.columnarcClasseClSil = New Global.System.Data.DataColumn("arcClasseClSil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcClasseClSil)
            Me.columnarcEvitabilitaAvIn = New Global.System.Data.DataColumn("arcEvitabilitaAvIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcEvitabilitaAvIn)
            Me.columnarcEvitabilitaAvOut = New Global.System.Data.DataColumn("arcEvitabilitaAvOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcEvitabilitaAvOut)
            Me.columnarcEvitabilitaAvPl = New Global.System.Data.DataColumn("arcEvitabilitaAvPl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcEvitabilitaAvPl)
            Me.columnarcEvitabilitaAvSil = New Global.System.Data.DataColumn("arcEvitabilitaAvSil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcEvitabilitaAvSil)
            Me.columnarcFasiDiVita = New Global.System.Data.DataColumn("arcFasiDiVita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcFasiDiVita)
            Me.columnarcFrequenzaFrIn = New Global.System.Data.DataColumn("arcFrequenzaFrIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcFrequenzaFrIn)
            Me.columnarcFrequenzaFrOut = New Global.System.Data.DataColumn("arcFrequenzaFrOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcFrequenzaFrOut)
            Me.columnarcFrequenzaFrPl = New Global.System.Data.DataColumn("arcFrequenzaFrPl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcFrequenzaFrPl)
            Me.columnarcFrequenzaFrSil = New Global.System.Data.DataColumn("arcFrequenzaFrSil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcFrequenzaFrSil)
            Me.columnarcGravitaSeIn = New Global.System.Data.DataColumn("arcGravitaSeIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcGravitaSeIn)
            Me.columnarcGravitaSeOut = New Global.System.Data.DataColumn("arcGravitaSeOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcGravitaSeOut)
            Me.columnarcGravitaSePl = New Global.System.Data.DataColumn("arcGravitaSePl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcGravitaSePl)
            Me.columnarcGravitaSeSil = New Global.System.Data.DataColumn("arcGravitaSeSil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcGravitaSeSil)
            Me.columnarcLocazionePericolo = New Global.System.Data.DataColumn("arcLocazionePericolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcLocazionePericolo)
            Me.columnarcPersoneEsposte = New Global.System.Data.DataColumn("arcPersoneEsposte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcPersoneEsposte)
            Me.columnarcProbabilitaPrIn = New Global.System.Data.DataColumn("arcProbabilitaPrIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcProbabilitaPrIn)
            Me.columnarcProbabilitaPrOut = New Global.System.Data.DataColumn("arcProbabilitaPrOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcProbabilitaPrOut)
            Me.columnarcProbabilitaPrPl = New Global.System.Data.DataColumn("arcProbabilitaPrPl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcProbabilitaPrPl)
            Me.columnarcProbabilitaPrSil = New Global.System.Data.DataColumn("arcProbabilitaPrSil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcProbabilitaPrSil)
            Me.columnarcTempIntA = New Global.System.Data.DataColumn("arcTempIntA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempIntA)
            Me.columnarcTempIntB = New Global.System.Data.DataColumn("arcTempIntB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempIntB)
            Me.columnarcTempIntC = New Global.System.Data.DataColumn("arcTempIntC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempIntC)
            Me.columnarcTempIntD = New Global.System.Data.DataColumn("arcTempIntD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempIntD)
            Me.columnarcTempIntE = New Global.System.Data.DataColumn("arcTempIntE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempIntE)
            Me.columnarcTempStrA = New Global.System.Data.DataColumn("arcTempStrA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempStrA)
            Me.columnarcTempStrB = New Global.System.Data.DataColumn("arcTempStrB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempStrB)
            Me.columnarcTempStrC = New Global.System.Data.DataColumn("arcTempStrC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempStrC)
            Me.columnarcTempStrD = New Global.System.Data.DataColumn("arcTempStrD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempStrD)
            Me.columnarcTempStrE = New Global.System.Data.DataColumn("arcTempStrE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcTempStrE)
            Me.columnarcModelli = New Global.System.Data.DataColumn("arcModelli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcModelli)
            Me.columnarcRid1 = New Global.System.Data.DataColumn("arcRid1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcRid1)
            Me.columnarcRid1Imm = New Global.System.Data.DataColumn("arcRid1Imm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcRid1Imm)
            Me.columnarcRid2 = New Global.System.Data.DataColumn("arcRid2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcRid2)
            Me.columnarcRid2Imm = New Global.System.Data.DataColumn("arcRid2Imm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcRid2Imm)
            Me.columnarcRid3 = New Global.System.Data.DataColumn("arcRid3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcRid3)
            Me.columnarcRid3Imm = New Global.System.Data.DataColumn("arcRid3Imm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcRid3Imm)
            Me.columnarcPitt = New Global.System.Data.DataColumn("arcPitt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcPitt)
            Me.columnarcOperazioni = New Global.System.Data.DataColumn("arcOperazioni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcOperazioni)
            Me.columnarcIstrPitt = New Global.System.Data.DataColumn("arcIstrPitt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarcIstrPitt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnarcId}, true))
            Me.columnarcId.AutoIncrement = true
            Me.columnarcId.AllowDBNull = false
            Me.columnarcId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArCriticitaRow() As ArCriticitaRow
            Return CType(Me.NewRow,ArCriticitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArCriticitaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArCriticitaRow)
        End Function
        
    End Class
    
End Class
