Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableAllegati = CType(Me.Tables("Allegati"),AllegatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAllegati) Is Nothing) Then
                Me.tableAllegati.InitVars
            End If
        End If
        Me.tableCapitoliCompilativi = CType(Me.Tables("CapitoliCompilativi"),CapitoliCompilativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCapitoliCompilativi) Is Nothing) Then
                Me.tableCapitoliCompilativi.InitVars
            End If
        End If
        Me.tableCapitoliValutativi = CType(Me.Tables("CapitoliValutativi"),CapitoliValutativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCapitoliValutativi) Is Nothing) Then
                Me.tableCapitoliValutativi.InitVars
            End If
        End If
        Me.tableCommi = CType(Me.Tables("Commi"),CommiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommi) Is Nothing) Then
                Me.tableCommi.InitVars
            End If
        End If
        Me.tableElementiCompilativi = CType(Me.Tables("ElementiCompilativi"),ElementiCompilativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElementiCompilativi) Is Nothing) Then
                Me.tableElementiCompilativi.InitVars
            End If
        End If
        Me.tableElementiMultipli = CType(Me.Tables("ElementiMultipli"),ElementiMultipliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElementiMultipli) Is Nothing) Then
                Me.tableElementiMultipli.InitVars
            End If
        End If
        Me.tableElementiValutativi = CType(Me.Tables("ElementiValutativi"),ElementiValutativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElementiValutativi) Is Nothing) Then
                Me.tableElementiValutativi.InitVars
            End If
        End If
        Me.tableNormeParagrafi = CType(Me.Tables("NormeParagrafi"),NormeParagrafiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNormeParagrafi) Is Nothing) Then
                Me.tableNormeParagrafi.InitVars
            End If
        End If
        Me.tableNormeParagrafi_RequisitiCompilativi = CType(Me.Tables("NormeParagrafi_RequisitiCompilativi"),NormeParagrafi_RequisitiCompilativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNormeParagrafi_RequisitiCompilativi) Is Nothing) Then
                Me.tableNormeParagrafi_RequisitiCompilativi.InitVars
            End If
        End If
        Me.tableNormeParagrafi_RequisitiValutativi = CType(Me.Tables("NormeParagrafi_RequisitiValutativi"),NormeParagrafi_RequisitiValutativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNormeParagrafi_RequisitiValutativi) Is Nothing) Then
                Me.tableNormeParagrafi_RequisitiValutativi.InitVars
            End If
        End If
        Me.tableRequisitiCompilativi = CType(Me.Tables("RequisitiCompilativi"),RequisitiCompilativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRequisitiCompilativi) Is Nothing) Then
                Me.tableRequisitiCompilativi.InitVars
            End If
        End If
        Me.tableRequisitiValutativi = CType(Me.Tables("RequisitiValutativi"),RequisitiValutativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRequisitiValutativi) Is Nothing) Then
                Me.tableRequisitiValutativi.InitVars
            End If
        End If
        Me.tableRisposteMultiple = CType(Me.Tables("RisposteMultiple"),RisposteMultipleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRisposteMultiple) Is Nothing) Then
                Me.tableRisposteMultiple.InitVars
            End If
        End If
        Me.tableSezioni = CType(Me.Tables("Sezioni"),SezioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSezioni) Is Nothing) Then
                Me.tableSezioni.InitVars
            End If
        End If
        Me.tableParagrafi = CType(Me.Tables("Paragrafi"),ParagrafiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParagrafi) Is Nothing) Then
                Me.tableParagrafi.InitVars
            End If
        End If
        Me.tableAiutiCompilativi = CType(Me.Tables("AiutiCompilativi"),AiutiCompilativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAiutiCompilativi) Is Nothing) Then
                Me.tableAiutiCompilativi.InitVars
            End If
        End If
        Me.tableAiutiValutativi = CType(Me.Tables("AiutiValutativi"),AiutiValutativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAiutiValutativi) Is Nothing) Then
                Me.tableAiutiValutativi.InitVars
            End If
        End If
        Me.tableEsempi = CType(Me.Tables("Esempi"),EsempiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEsempi) Is Nothing) Then
                Me.tableEsempi.InitVars
            End If
        End If
        Me.tableVariabili = CType(Me.Tables("Variabili"),VariabiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVariabili) Is Nothing) Then
                Me.tableVariabili.InitVars
            End If
        End If
        Me.tableDatiModulo = CType(Me.Tables("DatiModulo"),DatiModuloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiModulo) Is Nothing) Then
                Me.tableDatiModulo.InitVars
            End If
        End If
        Me.tableNorme = CType(Me.Tables("Norme"),NormeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNorme) Is Nothing) Then
                Me.tableNorme.InitVars
            End If
        End If
        Me.relationCommiAllegati = Me.Relations("CommiAllegati")
        Me.relationSezioniCapitoliCompilativi = Me.Relations("SezioniCapitoliCompilativi")
        Me.relationSezioniCapitoliValutativi = Me.Relations("SezioniCapitoliValutativi")
        Me.relationRequisitiValutativiCommi = Me.Relations("RequisitiValutativiCommi")
        Me.relationParagrafiElementiCompilativi = Me.Relations("ParagrafiElementiCompilativi")
        Me.relationElementiValutativiElementiMultipli = Me.Relations("ElementiValutativiElementiMultipli")
        Me.relationCommiElementiValutativi = Me.Relations("CommiElementiValutativi")
        Me.relationNormeNormeParagrafi = Me.Relations("NormeNormeParagrafi")
        Me.relationNormeParagrafiNormeParagrafi_RequisitiCompilativi = Me.Relations("NormeParagrafiNormeParagrafi_RequisitiCompilativi")
        Me.relationRequisitiCompilativiNormeParagrafi_RequisitiCompilativi = Me.Relations("RequisitiCompilativiNormeParagrafi_RequisitiCompilativi")
        Me.relationNormeParagrafiNormeParagrafi_RequisitiValutativi = Me.Relations("NormeParagrafiNormeParagrafi_RequisitiValutativi")
        Me.relationRequisitiValutativiNormeParagrafi_RequisitiValutativi = Me.Relations("RequisitiValutativiNormeParagrafi_RequisitiValutativi")
        Me.relationCapitoliCompilativiRequisitiCompilativi = Me.Relations("CapitoliCompilativiRequisitiCompilativi")
        Me.relationCapitoliValutativiRequisitiValutativi = Me.Relations("CapitoliValutativiRequisitiValutativi")
        Me.relationElementiMultipliRisposteMultiple = Me.Relations("ElementiMultipliRisposteMultiple")
        Me.relationRequisitiCompilativiParagrafi = Me.Relations("RequisitiCompilativiParagrafi")
        Me.relationCommiAiutiCompilativi = Me.Relations("CommiAiutiCompilativi")
        Me.relationCommiAiutiValutativi = Me.Relations("CommiAiutiValutativi")
        Me.relationCommiEsempi = Me.Relations("CommiEsempi")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
