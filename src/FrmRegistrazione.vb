''' <summary>
''' Registration form that shows the current license state and lets a demo user register by entering
''' a user name and an eight-part code. On load, VisualizzaDatiRegistrazione fills the fields: in
''' "Demo" mode it shows a filtered machine identifier built from hardware serial info and leaves
''' the code boxes editable; in any other mode it shows the license type and user, locks the inputs
''' and hides OK. OK runs EseguiRegistrazione, which checks the code against the user name and that
''' machine identifier through ClassMain.VerificaSerialeCorretto and, on success, stores both values
''' with ClassMain.SetHKCULMKey and closes. The code boxes move focus forward after five characters
''' and select their contents when focused.
''' </summary>
Public Class FrmRegistrazione

    ''' <summary>
    ''' True until the tab control first gets focus; utcRegistrazione_GotFocus clears it so the
    ''' redirect to the user box happens once.
    ''' </summary>
    Private flagprimofocus As Boolean = True

    ''' <summary>
    ''' Any exception while filling the fields is swallowed, so the form still opens, possibly with
    ''' fields left partly filled.
    ''' </summary>
    Private Sub FrmRegistrazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            VisualizzaDatiRegistrazione()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub VisualizzaDatiRegistrazione()

        Try

            If ClassMain.AppRegistrazione.regModalita = "Demo" Then
                txtStatoRegistrazione.Text = ClassMain.AppRegistrazione.regModalita

                ' Joins the PhysicalMedia and BIOS serial info with "-", cutting the last two
                ' characters off each. If either value is shorter than two characters, Mid gets a
                ' negative length and throws, and the Catch below leaves the rest of the demo
                ' fields unfilled.
                txtserialhd.Text = Mid(ClassMain.GetSerialInfo("PhysicalMedia"), 1, Len(ClassMain.GetSerialInfo("PhysicalMedia")) - 2) + "-" + Mid(ClassMain.GetSerialInfo("BIOS"), 1, Len(ClassMain.GetSerialInfo("BIOS")) - 2)

                Dim PSerialhd As String = ""
                Dim PChar As String
                Dim PCont As Integer
                ' Keeps only characters that compare between "0" and "Z", plus "-" (which sorts
                ' below "0" and so needs its own check); a space trims to "" and is dropped, e.g.
                ' "AB 12-9" becomes "AB12-9".
                For PCont = 1 To Len(txtserialhd.Text)
                    PChar = Trim(Mid(txtserialhd.Text, PCont, 1))
                    If PChar >= "0" And PChar <= "Z" Then
                        PSerialhd += PChar
                    End If
                    If PChar = "-" Then
                        PSerialhd += PChar
                    End If
                Next
                ' EseguiRegistrazione reads this box back, so the identifier shown to the user is
                ' the same one the code is checked against.
                txtserialhd.Text = PSerialhd

            Else
                Dim ModVers As String = ""
                ' Only "F", in either case, means the full version; any other value, including
                ' empty, is shown as base.
                Select Case UCase(ClassMain.AppRegistrazione.regTipologia)
                    Case "F" : ModVers = " (Versione Completa)"
                    Case Else : ModVers = " (Versione Base)"
                End Select
                txtStatoRegistrazione.Text = ClassMain.AppRegistrazione.regModalita & ModVers
                txtUtente.Text = ClassMain.AppRegistrazione.regUtenteLicenza
                ' Already registered: the code boxes are locked and OK is hidden, so
                ' EseguiRegistrazione cannot be started from this form.
                txtCodice1.Enabled = False
                txtCodice2.Enabled = False
                txtCodice3.Enabled = False
                txtCodice4.Enabled = False
                txtCodice5.Enabled = False
                txtCodice6.Enabled = False
                txtCodice7.Enabled = False
                txtCodice8.Enabled = False
                btnOk.Visible = False
                txtUtente.ReadOnly = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Validates the entered data and, only if it passes, persists user and serial.
    ''' </summary>
    Private Sub EseguiRegistrazione()
        Try
            Dim valserialeok As Boolean
            Dim valseriale As String
            Dim valutente As String
            valutente = txtUtente.Text
            ' The eight groups are joined in box order with no separator; an empty box contributes
            ' nothing.
            valseriale = txtCodice1.Text & txtCodice2.Text & txtCodice3.Text & txtCodice4.Text _
                         & txtCodice5.Text & txtCodice6.Text & txtCodice7.Text & txtCodice8.Text
            ' The machine identifier is checked with a fixed prefix placed in front of it, so the
            ' expected code depends on both the user name and this machine.
            valserialeok = ClassMain.VerificaSerialeCorretto(valutente, valseriale, "DSVF505F" + txtserialhd.Text)
            If valserialeok = True Then
                ' Nothing reloads ClassMain.AppRegistrazione here, which is why the message says
                ' registered mode starts at the next launch.
                ClassMain.SetHKCULMKey("RegUser", valutente)
                ClassMain.SetHKCULMKey("RegSerial", valseriale)
                MessageBox.Show("Registrazione completata con successo. Il software funzionerà in modalità registrata al prossimo avvio.", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.Close()
            Else
                MessageBox.Show("I dati di registrazione non sono validi per questa versione del software.", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            ' Any failure in validation or storage shows a generic error and keeps the form open
            ' for another try.
            MessageBox.Show("Si è verificato un errore nel tentativo di effettuare la operazioni di registrazione.", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            EseguiRegistrazione()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Auto-advance chain: a full group of five or more characters moves focus to the next box,
    ''' from box 1 through box 7.
    ''' </summary>
    Private Sub txtCodice1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice1.TextChanged
        If txtCodice1.Text.Length >= 5 Then txtCodice2.Focus()
    End Sub

    Private Sub txtCodice2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice2.TextChanged
        If txtCodice2.Text.Length >= 5 Then txtCodice3.Focus()
    End Sub

    Private Sub txtCodice3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice3.TextChanged
        If txtCodice3.Text.Length >= 5 Then txtCodice4.Focus()
    End Sub

    Private Sub txtCodice4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice4.TextChanged
        If txtCodice4.Text.Length >= 5 Then txtCodice5.Focus()
    End Sub

    Private Sub txtCodice5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice5.TextChanged
        If txtCodice5.Text.Length >= 5 Then txtCodice6.Focus()
    End Sub

    Private Sub txtCodice6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice6.TextChanged
        If txtCodice6.Text.Length >= 5 Then txtCodice7.Focus()
    End Sub

    Private Sub txtCodice7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice7.TextChanged
        If txtCodice7.Text.Length >= 5 Then txtCodice8.Focus()
    End Sub

    ''' <summary>
    ''' Box 8 is the last group, so there is no box to advance to.
    ''' </summary>
    Private Sub txtCodice8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice8.TextChanged

    End Sub

    ''' <summary>
    ''' Selecting all on focus lets typing replace a group entirely, which fits the auto-advance
    ''' when a group is re-entered.
    ''' </summary>
    Private Sub txtCodice1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice1.GotFocus
        txtCodice1.SelectAll()
    End Sub

    Private Sub txtCodice2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice2.GotFocus
        txtCodice2.SelectAll()
    End Sub

    Private Sub txtCodice3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice3.GotFocus
        txtCodice3.SelectAll()
    End Sub

    Private Sub txtCodice4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice4.GotFocus
        txtCodice4.SelectAll()
    End Sub

    Private Sub txtCodice5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice5.GotFocus
        txtCodice5.SelectAll()
    End Sub

    Private Sub txtCodice6_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice6.GotFocus
        txtCodice6.SelectAll()
    End Sub

    Private Sub txtCodice7_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice7.GotFocus
        txtCodice7.SelectAll()
    End Sub

    Private Sub txtCodice8_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodice8.GotFocus
        txtCodice8.SelectAll()
    End Sub

    ''' <summary>
    ''' On the first focus only, moves focus to the user box with the caret at the start and nothing
    ''' selected.
    ''' </summary>
    Private Sub utcRegistrazione_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles utcRegistrazione.GotFocus
        Try
            If flagprimofocus Then
                flagprimofocus = False
                txtUtente.Focus()
                txtUtente.SelectionStart = 0
                txtUtente.SelectionLength = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' No action when the machine identifier text changes.
    ''' </summary>
    Private Sub txtserialhd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtserialhd.TextChanged

    End Sub
End Class
