''' <summary>
''' Adds or edits one row of the Operazioni table in the shared dataset, chosen by
''' ClassMain.AppStato.opId: -1 means a new row, and a positive value means an existing row. On load
''' the window is sized and placed from preferences, then CaricaDati fills the fields. OK runs
''' ControllaDati, and SalvaDati writes the row and closes the form only when ControllaDati returns
''' 1. After a new row is saved, its id goes back into AppStato.opId, so the edit branch of the same
''' save pass can run for it too.
''' </summary>
Public Class FrmOperazioni

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent()

    End Sub

    Private Sub FrmOperazioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)
        ' Position is set after resizing because it is computed from the final Width and Height.
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        CaricaDati()
    End Sub

    Private flagprimofocus As Boolean = True

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If (ControllaDati() = 1) Then SalvaDati()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub CaricaDati()
        ' Any opId that is neither -1 nor positive matches no branch, and the fields keep their
        ' designer values.
        If (ClassMain.AppStato.opId = -1) Then
            txtOrdine.Text = getMaxOrdine().ToString
            txtDescrizione.Text = ""
            txtNote.Text = ""
            Me.Text = "Nuovo"
        End If

        If (ClassMain.AppStato.opId > 0) Then
            Dim MyRow As XSalvataggio.OperazioniRow
            MyRow = ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.FindByopId(ClassMain.AppStato.opId)
            If Not (MyRow Is Nothing) Then
                txtOrdine.Text = MyRow.opOrdine.ToString
                txtDescrizione.Text = MyRow.opDescrizione
                txtNote.Text = MyRow.opNoteUtente
            End If
            Me.Text = "Modifica"
        End If

    End Sub

    ''' <summary>
    ''' Suggests the highest existing opOrdine plus the incrOrdine preference. For example, a
    ''' maximum of 30 with an increment of 10 gives 40, and an empty table gives just the increment.
    ''' Any exception, such as a value that cannot convert to Integer, returns 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer
        Dim MaxOrdine As Integer = 0
        Try
            Dim I As Integer
            For I = 0 To ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.Rows.Count - 1
                If CType(ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.Rows(I).Item("opOrdine"), Integer) > MaxOrdine Then
                    MaxOrdine = CType(ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.Rows(I).Item("opOrdine"), Integer)
                End If
            Next

            MaxOrdine = MaxOrdine + ClassMain.AppPreferenze.incrOrdine
        Catch ex As Exception
            MaxOrdine = 0
        End Try

        Return MaxOrdine
    End Function

    ''' <summary>
    ''' Returns 1 only when the order text is numeric and parses. The text is then rewritten as its
    ''' truncated whole part, so 12.7 becomes 12 and -3.9 becomes -3. A value outside Integer range
    ''' still passes here, then fails Integer.Parse in SalvaDati, whose handler reports it.
    ''' </summary>
    Private Function ControllaDati() As Integer
        ControllaDati = 0

        Try
            If Not ClassMain.isNumeric(txtOrdine.Text) Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Function

            End If
            txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString
            ControllaDati = 1
        Catch ex As Exception
            ControllaDati = 0
        End Try

    End Function

    Private Sub SalvaDati()
        Try
            If (ClassMain.AppStato.opId = -1) Then
                Dim nRow As XSalvataggio.OperazioniRow = ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.NewOperazioniRow
                nRow.opOrdine = Integer.Parse(txtOrdine.Text)
                nRow.opDescrizione = txtDescrizione.Text
                nRow.opNoteUtente = txtNote.Text
                ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.AddOperazioniRow(nRow)
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daOperazioni, ClassMain.dlSalvataggio.dsSalvataggio.Operazioni, nRow)
                ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.AcceptChanges()
                ' The id is read after the row is sent to the database, so it is the value the row
                ' holds after that call. If it is positive, the block below also runs for this row
                ' and finds nothing to change.
                ClassMain.AppStato.opId = nRow.opId
            End If

            If (ClassMain.AppStato.opId > 0) Then
                Dim MyRow As XSalvataggio.OperazioniRow
                MyRow = ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.FindByopId(ClassMain.AppStato.opId)
                If Not (MyRow Is Nothing) Then
                    ' Each column is assigned only when it differs from the stored value.
                    If Integer.Parse(txtOrdine.Text) <> MyRow.opOrdine Then MyRow.opOrdine = Integer.Parse(txtOrdine.Text)
                    If txtDescrizione.Text <> MyRow.opDescrizione Then MyRow.opDescrizione = txtDescrizione.Text
                    If txtNote.Text <> MyRow.opNoteUtente Then MyRow.opNoteUtente = txtNote.Text
                End If
                ' Update sends every pending change in the table, and AcceptChanges then marks
                ' those rows unchanged.
                ClassMain.dlSalvataggio.daOperazioni.Update(ClassMain.dlSalvataggio.dsSalvataggio.Operazioni)
                ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.AcceptChanges()
            End If
            ' The form closes only when no exception occurred. On an error the full exception text
            ' is shown and the form stays open.
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.ToString(), ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub


End Class
