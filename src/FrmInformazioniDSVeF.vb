''' <summary>
''' Fills two two-column list views when the form loads: one with software, language, schema,
''' version and licence details plus contact rows, and one with the evaluation modules. Everything
''' shown is read from shared state held elsewhere (AppPreImpostazioni, AppRegistrazione,
''' AppPersonalizzazioni, Moduli, ModuloValido), and the form writes nothing back. Each filler
''' clears its list view and rebuilds the columns, so running it again does not duplicate rows. Any
''' exception is caught and ignored, so a failure simply stops that list where it got to.
''' </summary>
Public Class FrmInformazioniDSVeF

    'Si tratta di una chiamata richiesta da Progettazione Windows Form.
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form
        InitializeComponent()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnAnnulla.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The software details are filled first, then the modules; each has its own Try, so a failure
    ''' in one still lets the other fill.
    ''' </summary>
    Private Sub FrmInformazioniDSVeF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            MostraInformazioniDSVeF()

            MostraInformazioniModuliValutativi()

        Catch ex As Exception

        End Try

    End Sub
    Private Sub MostraInformazioniModuliValutativi()
        Dim item As ListViewItem
        Try
            ' Clear removes the columns as well as the items, which is why both columns are added
            ' again right after.
            Me.lsvModuliInstallati.Clear()

            Me.lsvModuliInstallati.Columns.Add("", 200, HorizontalAlignment.Left)
            Me.lsvModuliInstallati.Columns.Add("", 360, HorizontalAlignment.Left)

            ' With at least one module, ModuloValido is shown at the top, followed by an empty
            ' spacer row, before every entry of Moduli is listed.
            If Moduli.Count <> 0 Then

                ' The code joins fields with letter tags, and only the software name is
                ' uppercased; for example software "abc", versione 5, schema 2, lingua "it",
                ' sottoversione 1 and data "x" give "ABC-V5-S2-Lit-SV1-Dx".
                Dim strDati As String = ModuloValido.software.ToUpper & "-V" & ModuloValido.versione.ToString & "-S" & ModuloValido.schema.ToString & "-L" & ModuloValido.lingua & "-SV" & ModuloValido.sottoversione & "-D" & ModuloValido.data
                Dim item1 As New ListViewItem(strDati, 0)
                item1.SubItems.Add(ModuloValido.percorsomodulovalutativo)
                Me.lsvModuliInstallati.Items.Add(item1)

                Dim item2 As New ListViewItem("", 0)
                item2.SubItems.Add("")
                Me.lsvModuliInstallati.Items.Add(item2)

            End If

            Dim i As Integer
            Dim strModulo As StrModuliValutativi
            For i = 0 To Moduli.Count - 1
                ' An item that is not a StrModuliValutativi makes CType throw; the exception is
                ' swallowed, so the list keeps only the rows added before it.
                strModulo = CType(Moduli.Item(i), StrModuliValutativi)

                Dim strDati As String = strModulo.software.ToUpper & "-V" & strModulo.versione.ToString & "-S" & strModulo.schema.ToString & "-L" & strModulo.lingua & "-SV" & strModulo.sottoversione & "-D" & strModulo.data
                item = New ListViewItem(strDati, 0)
                item.SubItems.Add(strModulo.percorsomodulovalutativo)
                Me.lsvModuliInstallati.Items.Add(item)


            Next

        Catch ex As Exception

        End Try

    End Sub

    Private Sub MostraInformazioniDSVeF()
        Try

            Me.lsvInformazioniDSVF.Clear()

            Me.lsvInformazioniDSVF.Columns.Add("", 150, HorizontalAlignment.Left)
            Me.lsvInformazioniDSVF.Columns.Add("", 400, HorizontalAlignment.Left)

            ' The comparison is case-sensitive, so only an exact "VF" gets the fixed edition text,
            ' while any other name is shown uppercased in brackets.
            If AppPreImpostazioni.nomeSoftware = "VF" Then
                Dim item1 As New ListViewItem("Software", 0)
                item1.SubItems.Add("DsBranotix&Fast 5 Edizione Standard" & AppPersonalizzazioni.perDea)
                Me.lsvInformazioniDSVF.Items.Add(item1)
            Else
                Dim item1 As New ListViewItem("Software", 0)
                item1.SubItems.Add("DsBranotix&Fast 5 " & "(" & AppPreImpostazioni.nomeSoftware.ToUpper() & ")" & AppPersonalizzazioni.perDea)
                Me.lsvInformazioniDSVF.Items.Add(item1)
            End If

            ' The code is uppercased before the test, so "it" or "It" shows the Italian label; any
            ' other value is shown as stored.
            If (AppPreImpostazioni.linguaApplicazione.ToUpper() = "IT") Then
                Dim item2 As New ListViewItem("Lingua", 0)
                item2.SubItems.Add("Italiano")
                Me.lsvInformazioniDSVF.Items.Add(item2)
            Else
                Dim item2 As New ListViewItem("Lingua", 0)
                item2.SubItems.Add(AppPreImpostazioni.linguaApplicazione.ToString())
                Me.lsvInformazioniDSVF.Items.Add(item2)
            End If


            Dim item3 As New ListViewItem("Schema", 0)
            item3.SubItems.Add(AppPreImpostazioni.versioneSchemaModuliValutativi.ToString() & " - " & AppPreImpostazioni.versioneSchemaModuliSalvataggio.ToString())
            Me.lsvInformazioniDSVF.Items.Add(item3)

            Dim versione As String = ""

            ' Only a type of "F" or "f" counts as the full version; every other value, including
            ' empty, is labelled as the base version.
            Select Case UCase(AppRegistrazione.regTipologia)
                Case "F"
                    versione = " (Versione Completa)"
                Case Else
                    versione = " (Versione Base)"
            End Select

            Dim item4 As New ListViewItem("Versione", 0)
            item4.SubItems.Add(AppPreImpostazioni.versioneMaggioreSoftware & "_" & Application.ProductVersion.ToString & versione)
            Me.lsvInformazioniDSVF.Items.Add(item4)

            Dim item5 As New ListViewItem("Licenza", 0)
            item5.SubItems.Add(AppRegistrazione.regUtenteLicenza)
            Me.lsvInformazioniDSVF.Items.Add(item5)

            ' An empty row separates the licence details from the producer rows that follow.
            Dim item6 As New ListViewItem("", 0)
            item6.SubItems.Add("")
            Me.lsvInformazioniDSVF.Items.Add(item6)

            Dim item7 As New ListViewItem("Produttore", 0)
            item7.SubItems.Add("Esempio Soft S.r.l.")
            Me.lsvInformazioniDSVF.Items.Add(item7)

            ' The contact rows that follow have an empty label, so they read as continuations of
            ' the producer row above.
            Dim item8 As New ListViewItem("", 0)
            item8.SubItems.Add("Via Esempio, 1")
            Me.lsvInformazioniDSVF.Items.Add(item8)

            Dim item9 As New ListViewItem("", 0)
            item9.SubItems.Add("00000 Paese Esempio (XX)")
            Me.lsvInformazioniDSVF.Items.Add(item9)

            Dim item10 As New ListViewItem("", 0)
            item10.SubItems.Add("Tel. 0000-000000 Fax. 0000-000001")
            Me.lsvInformazioniDSVF.Items.Add(item10)

            Dim item11 As New ListViewItem("", 0)
            item11.SubItems.Add("Sito Web www.esempiosoft.example")
            Me.lsvInformazioniDSVF.Items.Add(item11)

            Dim item12 As New ListViewItem("", 0)
            item12.SubItems.Add("Email info@esempiosoft.example")
            Me.lsvInformazioniDSVF.Items.Add(item12)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
